' Loads one worker's payroll master record into this form, keyed by the ID in txt整理番号, and fills
' check boxes and amount boxes from a join of 基本データ with サービス実施者. It then derives overtime unit
' rates from the monthly base pay and the scheduled hours on the 登録 form. It averages the total
' pay stored in 給与 for the April, May and June rows of a year label chosen from the current month,
' and looks up the health insurance and pension standard monthly amounts from two rate tables.
' Every query shares one Jet connection, which each Fill opens and closes by itself. The final
' step reformats all amount boxes for display, so every numeric read has to happen before it.
Partial Public Class 基本データ
    Inherits Form

    ''' <summary>
    ''' Takes no arguments; the only input is txt整理番号.Text, bound as the positional "?" parameter of
    ''' each WoID query, so the ID box must be filled before this runs.
    ''' </summary>
    Private Sub Form_Current()
        Dim myConn As New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")
        Dim myAdapter1 As New OleDb.OleDbDataAdapter("SELECT 基本データ.*, サービス実施者.氏名, サービス実施者.給与の種類 FROM 基本データ INNER JOIN サービス実施者 ON 基本データ.WoID = サービス実施者.整理番号 WHERE 基本データ.WoID=?", myConn)
        myAdapter1.SelectCommand.Parameters.AddWithValue("?", Me.txt整理番号.Text)
        Dim myTable As New DataTable

        myAdapter1.Fill(myTable)

        ' With no matching row, every field below keeps whatever it already showed, except the
        ' name, which falls back to the 登録 form.
        If myTable.Rows.Count > 0 Then

            Me.txt氏名.Text = myTable(0).Item("氏名").ToString

            ' Each flag is copied as an explicit True or False so a box left checked by an earlier
            ' record is cleared when the new record's flag is off.
            If myTable(0).Item("労働契約締結") = True Then
                Me.chk労働契約提携済.Checked = True
            Else
                Me.chk労働契約提携済.Checked = False
            End If

            If myTable(0).Item("社会保険資格取得") = True Then
                Me.chk社会保険資格取得済.Checked = True
            Else
                Me.chk社会保険資格取得済.Checked = False
            End If

            If myTable(0).Item("雇用保険資格取得") = True Then
                Me.chk雇用保険資格取得済.Checked = True
            Else
                Me.chk雇用保険資格取得済.Checked = False
            End If

            If myTable(0).Item("給与所得者の扶養控除等（異動）申告書提出") = True Then
                Me.chk給与所得者の扶養控除申告書.Checked = True
            Else
                Me.chk給与所得者の扶養控除申告書.Checked = False
            End If

            If myTable(0).Item("給与所得者の源泉徴収票提出") = True Then
                Me.chk源泉徴収票取得済.Checked = True
            Else
                Me.chk源泉徴収票取得済.Checked = False
            End If

            If myTable(0).Item("転勤等による特別徴収届出書提出") = True Then
                Me.chk特別徴収届出書.Checked = True
            Else
                Me.chk特別徴収届出書.Checked = False
            End If

            If myTable(0).Item("社会保険資格喪失手続き") = True Then
                Me.chk社会保険資格喪失手続き.Checked = True
            Else
                Me.chk社会保険資格喪失手続き.Checked = False
            End If

            If myTable(0).Item("雇用保険資格喪失手続き") = True Then
                Me.chk雇用保険喪失手続き.Checked = True
            Else
                Me.chk雇用保険喪失手続き.Checked = False
            End If

            If myTable(0).Item("給与所得の源泉徴収表交付") = True Then
                Me.chk源泉徴収票交付済み.Checked = True
            Else
                Me.chk源泉徴収票交付済み.Checked = False
            End If


            If myTable(0).Item("退職所得の源泉徴収票交付") = True Then
                Me.chk退職所得の源泉徴収票交付済み.Checked = True
            Else
                Me.chk退職所得の源泉徴収票交付済み.Checked = False
            End If

            ' The three pay checks run in this order without Else, so if more than one column is
            ' nonzero the last one wins: hourly over daily over monthly. For example, 基本給 0, 日給
            ' 8000 and 時給 0 enable only the daily box and set the other two to 0. If all three are
            ' zero, the boxes keep their previous enabled state and text.
            If Not Val(myTable(0).Item("基本給").ToString) = 0 Then
                Me.txt基本給_月給.Enabled = True
                Me.txt基本給_日給.Enabled = False
                Me.txt基本給_時給.Enabled = False
                Me.txt基本給_月給.Text = myTable(0).Item("基本給").ToString
                Me.txt基本給_日給.Text = 0
                Me.txt基本給_時給.Text = 0
            End If
            If Not Val(myTable(0).Item("日給").ToString) = 0 Then
                Me.txt基本給_月給.Enabled = False
                Me.txt基本給_日給.Enabled = True
                Me.txt基本給_時給.Enabled = False
                Me.txt基本給_月給.Text = 0
                Me.txt基本給_日給.Text = myTable(0).Item("日給").ToString
                Me.txt基本給_時給.Text = 0
            End If
            If Not Val(myTable(0).Item("時給").ToString) = 0 Then
                Me.txt基本給_月給.Enabled = False
                Me.txt基本給_日給.Enabled = False
                Me.txt基本給_時給.Enabled = True
                Me.txt基本給_月給.Text = 0
                Me.txt基本給_日給.Text = 0
                Me.txt基本給_時給.Text = myTable(0).Item("時給").ToString
            End If

            Me.txt家族手当.Text = myTable(0).Item("家族手当").ToString
            Me.txt業務手当.Text = myTable(0).Item("業務手当").ToString
            Me.txt皆勤手当.Text = myTable(0).Item("皆勤手当").ToString
            Me.txt役職手当.Text = myTable(0).Item("役職手当").ToString
            Me.txt課税分交通費.Text = myTable(0).Item("課税分交通費").ToString
            Me.txt非課税分交通費.Text = myTable(0).Item("非課税分交通費").ToString
            Me.txt残業単価.Text = myTable(0).Item("残業単価").ToString
            Me.txt深夜残業単価.Text = myTable(0).Item("深夜残業単価").ToString
            Me.txt休日残業単価.Text = myTable(0).Item("休日残業単価").ToString
            Me.txt住民税１回目.Text = myTable(0).Item("住民税第1回目").ToString
            Me.txt住民税２回目以降.Text = myTable(0).Item("住民税第2回目以降").ToString
            Me.txt積立金.Text = myTable(0).Item("積立金").ToString
            Me.txt扶養家族数.Text = myTable(0).Item("扶養家族数").ToString
            Me.メモ1.Text = myTable(0).Item("メモ1").ToString
            Me.メモ2.Text = myTable(0).Item("メモ2").ToString

            ' Both boxes are cleared first so exactly one of the pair ends up checked, whichever
            ' record was shown before.
            Me.chk配偶者有.Checked = False
            Me.chk配偶者無.Checked = False

            If myTable(0).Item("配偶者有") = True Then
                Me.chk配偶者有.Checked = True
            Else
                Me.chk配偶者無.Checked = True
            End If


            If myTable(0).Item("健康保険・厚生年金の加入") = True Then
                Me.chk健康保険厚生年金保険の加入.Checked = True
            Else
                Me.chk健康保険厚生年金保険の加入.Checked = False
            End If

            If myTable(0).Item("介護保険40歳以上65歳未満に該当") = True Then
                Me.chk介護保険該当.Checked = True
            Else
                Me.chk介護保険該当.Checked = False
            End If

            If myTable(0).Item("雇用保険の加入") = True Then
                Me.chk雇用保険の加入.Checked = True
            Else
                Me.chk雇用保険の加入.Checked = False
            End If

        Else
            Me.txt氏名.Text = 登録.txt実施者氏名.Text
        End If

        ' Rates are derived only for monthly pay, and they replace the stored unit rates loaded
        ' above. Worked example: 月給 200000 over 160 hours is 1250 per hour, so the overtime and
        ' holiday rates become Int(1562.5) = 1562 and the late-night rate becomes Int(1875) =
        ' 1875.
        If Val(Me.txt基本給_月給.Text) <> 0 Then
            '残業単価
            Me.txt残業単価.Text = Int(Val(Me.txt基本給_月給.Text) / Val(登録.txt所定労働時間数.Text) * 1.25)

            '深夜残業単価
            Me.txt深夜残業単価.Text = Int(Val(Me.txt基本給_月給.Text) / Val(登録.txt所定労働時間数.Text) * 1.5)

            '休日残業単価
            Me.txt休日残業単価.Text = Int(Val(Me.txt基本給_月給.Text) / Val(登録.txt所定労働時間数.Text) * 1.25)
        End If

        '健康保険標準報酬月額
        If Month(Now) <= 6 Then
            ' The box is blanked first so a failed lookup leaves it empty, and the later Val read
            ' then gives 0.
            Me.txt健康保険標準報酬月額.Text = ""
            ' This starts at 0 and stays 0 when there is no pay row for any of April, May
            ' or June.
            Dim 平均額 As Long

            ' Subtraction binds tighter than &, so the year number is computed before being joined
            ' between "H" and ".04", with no zero padding. The Jul–Dec branch subtracts 1988
            ' instead, giving a label one higher than the one used from January to June.
            Dim myAdapter30 As New OleDb.OleDbDataAdapter("SELECT * FROM 給与 WHERE 実施年月='H" & Year(DateTime.Now) - 1989 & ".04' And WoID=?", myConn)
            myAdapter30.SelectCommand.Parameters.AddWithValue("?", Me.txt整理番号.Text)
            Dim myTable30 As New DataTable

            myAdapter30.Fill(myTable30)

            Dim myAdapter31 As New OleDb.OleDbDataAdapter("SELECT * FROM 給与 WHERE 実施年月='H" & Year(DateTime.Now) - 1989 & ".05' And WoID=?", myConn)
            myAdapter31.SelectCommand.Parameters.AddWithValue("?", Me.txt整理番号.Text)
            Dim myTable31 As New DataTable

            myAdapter31.Fill(myTable31)

            Dim myAdapter32 As New OleDb.OleDbDataAdapter("SELECT * FROM 給与 WHERE 実施年月='H" & Year(DateTime.Now) - 1989 & ".06' And WoID=?", myConn)
            myAdapter32.SelectCommand.Parameters.AddWithValue("?", Me.txt整理番号.Text)
            Dim myTable32 As New DataTable

            myAdapter32.Fill(myTable32)

            Dim myAdapter411 As New OleDb.OleDbDataAdapter("SELECT * FROM 基本データ", myConn)
            Dim myTable411 As New DataTable

            myAdapter411.Fill(myTable411)

            ' Each of the seven present/absent combinations of the three months sets the average
            ' at most once. Missing months are left out of both the sum and the divisor, and Int
            ' drops the fraction. For example, 300000, 310000 and 305001 give 915001 / 3 =
            ' 305000.33, which becomes 305000; with only April and June present it is (April +
            ' June) / 2.
            If myTable30.Rows.Count > 0 And myTable31.Rows.Count > 0 And myTable32.Rows.Count > 0 Then '考えられるパターン。抽出[4]と抽出[5]と抽出[6]が９か月以上在籍している場合
                平均額 = Int(((Val(myTable30(0).Item("総支給額").ToString) + Val(myTable31(0).Item("総支給額").ToString) + Val(myTable32(0).Item("総支給額").ToString)) / 3))
            End If
            If myTable30.Rows.Count > 0 And myTable31.Rows.Count = 0 And myTable32.Rows.Count = 0 Then
                平均額 = Int(Val(myTable30(0).Item("総支給額").ToString))
            End If
            If myTable30.Rows.Count > 0 And myTable31.Rows.Count > 0 And myTable32.Rows.Count = 0 Then '考えられるパターン。抽出[4]と抽出[5]が９か月以上在籍している場合
                平均額 = Int(((Val(myTable30(0).Item("総支給額").ToString) + Val(myTable31(0).Item("総支給額").ToString)) / 2))
            End If
            If myTable30.Rows.Count = 0 And myTable31.Rows.Count > 0 And myTable32.Rows.Count = 0 Then
                平均額 = Int(Val(myTable31(0).Item("総支給額").ToString))
            End If
            If myTable30.Rows.Count = 0 And myTable31.Rows.Count > 0 And myTable32.Rows.Count > 0 Then
                平均額 = Int(((Val(myTable31(0).Item("総支給額").ToString) + Val(myTable32(0).Item("総支給額").ToString)) / 2))
            End If
            If myTable30.Rows.Count = 0 And myTable31.Rows.Count = 0 And myTable32.Rows.Count > 0 Then
                平均額 = Int(Val(myTable32(0).Item("総支給額").ToString))
            End If
            If myTable30.Rows.Count > 0 And myTable31.Rows.Count = 0 And myTable32.Rows.Count > 0 Then
                平均額 = Int(((Val(myTable30(0).Item("総支給額").ToString) + Val(myTable32(0).Item("総支給額").ToString)) / 2))
            End If

            ' Takes the largest standard amount among the bands whose lower bound is strictly
            ' below the average. Example: with bands (230000 → 240000) and (250000 → 260000), an
            ' average of 245000 qualifies only the first band and yields 240000. When no band
            ' qualifies, the aggregate still returns one row whose value is null, so the box
            ' becomes an empty string.
            Dim myAdapter2 As New OleDb.OleDbDataAdapter("SELECT Max(健康保険料額表.標準報酬月額) AS 標準報酬月額の最大 FROM 健康保険料額表 WHERE (健康保険料額表.報酬月額下限)<" & 平均額, myConn)
            Dim myTable1 As New DataTable

            myAdapter2.Fill(myTable1)

            If myTable1.Rows.Count > 0 Then
                Me.txt健康保険標準報酬月額.Text = myTable1(0).Item("標準報酬月額の最大").ToString
            End If


            '厚生年金保険標準報酬月額
            Dim myAdapter3 As New OleDb.OleDbDataAdapter("SELECT Max(厚生年金保険料額表.標準報酬月額) AS 標準報酬月額の最大 FROM 厚生年金保険料額表 WHERE (厚生年金保険料額表.報酬月額下限)<" & 平均額, myConn)
            Dim myTable3 As New DataTable

            myAdapter3.Fill(myTable3)

            If myTable3.Rows.Count > 0 Then
                Me.txt厚生年金保険標準報酬月額.Text = myTable3(0).Item("標準報酬月額の最大").ToString
            End If

            Dim myAdapter5 As New OleDb.OleDbDataAdapter("SELECT 基本データ.* FROM 基本データ WHERE WoID=?", myConn)
            myAdapter5.SelectCommand.Parameters.AddWithValue("?", Me.txt整理番号.Text)
            Dim myTable5 As New DataTable

            myAdapter5.Fill(myTable5)

            ' These two checks only ever set the boxes to checked and never clear them, so an
            ' earlier unchecked state from the main load is overridden only when the flag is True.
            If myTable5.Rows.Count > 0 Then

                If myTable5(0).Item("介護保険40歳以上65歳未満に該当") = True Then
                    Me.chk介護保険該当.Checked = True
                End If

                If myTable5(0).Item("雇用保険の加入") = True Then
                    Me.chk雇用保険の加入.Checked = True
                End If

            End If
            ' Called only after both standard monthly amount boxes have been written, in both
            ' month branches.
            Call 健康保険標準報酬.月額()
            Call 厚生年金標準報酬.月額()
        Else
            '健康保険標準報酬月額
            Me.txt健康保険標準報酬月額.Text = ""
            Dim 平均額 As Long

            Dim myAdapter30 As New OleDb.OleDbDataAdapter("SELECT * FROM 給与 WHERE 実施年月='H" & Year(DateTime.Now) - 1988 & ".04' And WoID=?", myConn)
            myAdapter30.SelectCommand.Parameters.AddWithValue("?", Me.txt整理番号.Text)
            Dim myTable30 As New DataTable

            myAdapter30.Fill(myTable30)

            Dim myAdapter31 As New OleDb.OleDbDataAdapter("SELECT * FROM 給与 WHERE 実施年月='H" & Year(DateTime.Now) - 1988 & ".05' And WoID=?", myConn)
            myAdapter31.SelectCommand.Parameters.AddWithValue("?", Me.txt整理番号.Text)
            Dim myTable31 As New DataTable

            myAdapter31.Fill(myTable31)

            Dim myAdapter32 As New OleDb.OleDbDataAdapter("SELECT * FROM 給与 WHERE 実施年月='H" & Year(DateTime.Now) - 1988 & ".06' And WoID=?", myConn)
            myAdapter32.SelectCommand.Parameters.AddWithValue("?", Me.txt整理番号.Text)
            Dim myTable32 As New DataTable

            myAdapter32.Fill(myTable32)

            Dim myAdapter411 As New OleDb.OleDbDataAdapter("SELECT * FROM 基本データ", myConn)
            Dim myTable411 As New DataTable

            myAdapter411.Fill(myTable411)

            If myTable30.Rows.Count > 0 And myTable31.Rows.Count > 0 And myTable32.Rows.Count > 0 Then '考えられるパターン。抽出[4]と抽出[5]と抽出[6]が９か月以上在籍している場合
                平均額 = Int(((Val(myTable30(0).Item("総支給額").ToString) + Val(myTable31(0).Item("総支給額").ToString) + Val(myTable32(0).Item("総支給額").ToString)) / 3))
            End If
            If myTable30.Rows.Count > 0 And myTable31.Rows.Count = 0 And myTable32.Rows.Count = 0 Then
                平均額 = Int(Val(myTable30(0).Item("総支給額").ToString))
            End If
            If myTable30.Rows.Count > 0 And myTable31.Rows.Count > 0 And myTable32.Rows.Count = 0 Then '考えられるパターン。抽出[4]と抽出[5]が９か月以上在籍している場合
                平均額 = Int(((Val(myTable30(0).Item("総支給額").ToString) + Val(myTable31(0).Item("総支給額").ToString)) / 2))
            End If
            If myTable30.Rows.Count = 0 And myTable31.Rows.Count > 0 And myTable32.Rows.Count = 0 Then
                平均額 = Int(Val(myTable31(0).Item("総支給額").ToString))
            End If
            If myTable30.Rows.Count = 0 And myTable31.Rows.Count > 0 And myTable32.Rows.Count > 0 Then
                平均額 = Int(((Val(myTable31(0).Item("総支給額").ToString) + Val(myTable32(0).Item("総支給額").ToString)) / 2))
            End If
            If myTable30.Rows.Count = 0 And myTable31.Rows.Count = 0 And myTable32.Rows.Count > 0 Then
                平均額 = Int(Val(myTable32(0).Item("総支給額").ToString))
            End If
            If myTable30.Rows.Count > 0 And myTable31.Rows.Count = 0 And myTable32.Rows.Count > 0 Then
                平均額 = Int(((Val(myTable30(0).Item("総支給額").ToString) + Val(myTable32(0).Item("総支給額").ToString)) / 2))
            End If

            Dim myAdapter2 As New OleDb.OleDbDataAdapter("SELECT Max(健康保険料額表.標準報酬月額) AS 標準報酬月額の最大 FROM 健康保険料額表 WHERE (健康保険料額表.報酬月額下限)<" & 平均額, myConn)
            Dim myTable1 As New DataTable

            myAdapter2.Fill(myTable1)

            If myTable1.Rows.Count > 0 Then
                Me.txt健康保険標準報酬月額.Text = myTable1(0).Item("標準報酬月額の最大").ToString
            End If


            '厚生年金保険標準報酬月額
            Dim myAdapter3 As New OleDb.OleDbDataAdapter("SELECT Max(厚生年金保険料額表.標準報酬月額) AS 標準報酬月額の最大 FROM 厚生年金保険料額表 WHERE (厚生年金保険料額表.報酬月額下限)<" & 平均額, myConn)
            Dim myTable3 As New DataTable

            myAdapter3.Fill(myTable3)

            If myTable3.Rows.Count > 0 Then
                Me.txt厚生年金保険標準報酬月額.Text = myTable3(0).Item("標準報酬月額の最大").ToString
            End If

            Dim myAdapter5 As New OleDb.OleDbDataAdapter("SELECT 基本データ.* FROM 基本データ WHERE WoID=?", myConn)
            myAdapter5.SelectCommand.Parameters.AddWithValue("?", Me.txt整理番号.Text)
            Dim myTable5 As New DataTable

            myAdapter5.Fill(myTable5)

            If myTable5.Rows.Count > 0 Then

                If myTable5(0).Item("介護保険40歳以上65歳未満に該当") = True Then
                    Me.chk介護保険該当.Checked = True
                End If

                If myTable5(0).Item("雇用保険の加入") = True Then
                    Me.chk雇用保険の加入.Checked = True
                End If

            End If

            Call 健康保険標準報酬.月額()
            Call 厚生年金標準報酬.月額()

        End If

        ' These reads must come before the reformatting below. Once a box holds text such as "\
        ' 1,234", Val stops at the leading backslash and returns 0. Boxes left blank or holding
        ' non-numeric text likewise read as 0 and are shown as 0.
        Dim 基本給月額 As Decimal = Val(Me.txt基本給_月給.Text)
        Dim 基本給時給 As Decimal = Val(Me.txt基本給_時給.Text)
        Dim 基本給日給 As Decimal = Val(Me.txt基本給_日給.Text)
        Dim 役職手当額 As Decimal = Val(Me.txt役職手当.Text)
        Dim 皆勤手当額 As Decimal = Val(Me.txt皆勤手当.Text)
        Dim 家族手当額 As Decimal = Val(Me.txt家族手当.Text)
        Dim 業務手当額 As Decimal = Val(Me.txt業務手当.Text)
        Dim 課税分交通費額 As Decimal = Val(Me.txt課税分交通費.Text)
        Dim 非課税分交通費額 As Decimal = Val(Me.txt非課税分交通費.Text)
        Dim 扶養家族数額 As Decimal = Val(Me.txt扶養家族数.Text)
        Dim 残業単価額 As Decimal = Val(Me.txt残業単価.Text)
        Dim 深夜残業単価額 As Decimal = Val(Me.txt深夜残業単価.Text)
        Dim 休日残業単価額 As Decimal = Val(Me.txt休日残業単価.Text)
        Dim 健康保険標準報酬月額額 As Decimal = Val(Me.txt健康保険標準報酬月額.Text)
        Dim 厚生年金保険標準報酬月額額 As Decimal = Val(Me.txt厚生年金保険標準報酬月額.Text)
        Dim 住民税１回目額 As Decimal = Val(Me.txt住民税１回目.Text)
        Dim 住民税２回目以降額 As Decimal = Val(Me.txt住民税２回目以降.Text)
        Dim 積立金額 As Decimal = Val(Me.txt積立金.Text)
        ' Neither daily-amount box is set anywhere in this method, so whatever they already hold
        ' is simply reformatted.
        Dim 健康保険標準報酬日額額 As Decimal = Val(Me.txt健康保険標準報酬日額.Text)
        Dim 厚生年金保険標準報酬日額額 As Decimal = Val(Me.txt厚生年金保険標準報酬日額.Text)

        ' The format "#,##0" groups thousands and shows no decimals, so 200000 becomes "\
        ' 200,000".
        Me.txt基本給_月給.Text = "\ " & 基本給月額.ToString("#,##0")
        Me.txt基本給_時給.Text = "\ " & 基本給時給.ToString("#,##0")
        Me.txt基本給_日給.Text = "\ " & 基本給日給.ToString("#,##0")
        Me.txt役職手当.Text = "\ " & 役職手当額.ToString("#,##0")
        Me.txt皆勤手当.Text = "\ " & 皆勤手当額.ToString("#,##0")
        Me.txt家族手当.Text = "\ " & 家族手当額.ToString("#,##0")
        Me.txt業務手当.Text = "\ " & 業務手当額.ToString("#,##0")
        Me.txt課税分交通費.Text = "\ " & 課税分交通費額.ToString("#,##0")
        Me.txt非課税分交通費.Text = "\ " & 非課税分交通費額.ToString("#,##0")
        ' The dependant count is the only value here without the "\ " prefix, because it is a
        ' count rather than an amount.
        Me.txt扶養家族数.Text = 扶養家族数額.ToString("#,##0")
        Me.txt残業単価.Text = "\ " & 残業単価額.ToString("#,##0")
        Me.txt深夜残業単価.Text = "\ " & 深夜残業単価額.ToString("#,##0")
        Me.txt休日残業単価.Text = "\ " & 休日残業単価額.ToString("#,##0")
        Me.txt健康保険標準報酬月額.Text = "\ " & 健康保険標準報酬月額額.ToString("#,##0")
        Me.txt厚生年金保険標準報酬月額.Text = "\ " & 厚生年金保険標準報酬月額額.ToString("#,##0")
        Me.txt住民税１回目.Text = "\ " & 住民税１回目額.ToString("#,##0")
        Me.txt住民税２回目以降.Text = "\ " & 住民税２回目以降額.ToString("#,##0")
        Me.txt積立金.Text = "\ " & 積立金額.ToString("#,##0")
        Me.txt健康保険標準報酬日額.Text = "\ " & 健康保険標準報酬日額額.ToString("#,##0")
        Me.txt厚生年金保険標準報酬日額.Text = "\ " & 厚生年金保険標準報酬日額額.ToString("#,##0")
    End Sub

End Class
