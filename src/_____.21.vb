Partial Public Class 賞与一覧表
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills this screen's rows for the 31st to 40th person when the button is clicked. It first
    ''' works out the pay period, then loads the people, the basic data and that period's bonus
    ''' records. For each bonus row it sets the tax rate from the rate table on 賞与計算関連 and computes
    ''' pension, employment insurance, deductions, withholding tax and net pay. Every amount is
    ''' written to a textbox and read back from the text with Val. Net pay is total pay minus total
    ''' deductions; resident tax, 税還付 and 年末調整不足額 are set to 0, and the last two do not enter the
    ''' net pay sum. For example, a 300,000 bonus with 40,000 in deductions nets 260,000.
    ''' </summary>
    Private Sub RadioButton4_Click(sender As System.Object, e As System.EventArgs) Handles RadioButton4.Click


        '支給年月の設定
        Dim 対象支給年月 As String
        ' The month is the last two characters of 登録.cbo実施年月.Text, read with Val, so a non-numeric
        ' ending counts as month 0. Months 8 to 10 point at this calendar year's July, and all
        ' other months start from last year's July. The year comes from the system clock, not from
        ' the chosen text: in 2015 the first branch gives "H27.07" and the second gives "H26.07".
        If Val(Strings.Right(登録.cbo実施年月.Text, 2)) > 7 And Val(Strings.Right(登録.cbo実施年月.Text, 2)) < 11 Then
            対象支給年月 = "H" & (Year(Now) - 1988) & ".07"
        Else
            対象支給年月 = "H" & (Year(Now) - 1989) & ".07"
        End If

        ' This runs after the block above and overrides it. Months 1 to 5, and a non-numeric month
        ' read as 0, end up on December of the previous calendar year instead of last July, in the
        ' same "H" form.
        If Val(Strings.Right(登録.cbo実施年月.Text, 2)) < 6 Then
            対象支給年月 = "H" & Year(Now) - 1989 & ".12"
        End If

        ' This block runs last and overrides both blocks above for months 6, 7, 11 and 12.
        ' Mid(...,2,2) plus 1988 turns the two year digits of the chosen text into a calendar
        ' year, so "H27" gives 2015. When that is the current year, the period is the one 保存
        ' writes: ".07" up to October, ".12" in November and December.
        ' For any other year, the chosen text is used as it stands.
        If Val(Strings.Right(登録.cbo実施年月.Text, 2)) = 6 Or Val(Strings.Right(登録.cbo実施年月.Text, 2)) = 7 Or Val(Strings.Right(登録.cbo実施年月.Text, 2)) = 11 Or Val(Strings.Right(登録.cbo実施年月.Text, 2)) = 12 Then
            ' Unlike the Val calls above, CDbl raises an exception when characters 2 and 3 of the
            ' chosen text are not a number, so for these four months the text must start with one
            ' letter and two digits. Two examples with the clock in December 2015: choosing
            ' "H27.06" gives 27 + 1988 = 2015, which is the current year, so the period becomes
            ' "H27.12" because Month(Now) is 12, not the chosen 06. Choosing "H26.12" gives 2014,
            ' so the period stays "H26.12" as typed.
            If CDbl(Mid(登録.cbo実施年月.Text, 2, 2)) + 1988 = Year(Now) Then
                対象支給年月 = "H" & (Year(Now) - 1988) & IIf(Month(Now) < 11, ".07", ".12")
            Else
                対象支給年月 = 登録.cbo実施年月.Text
            End If
        End If

        '対象支給年月の設定が完了

        Dim clsDBase_1 As System.Data.OleDb.OleDbConnection
        ' The Jet 4.0 OLE DB provider exists only as 32-bit, so the process must run as 32-bit for
        ' this connection to open. The database path is fixed.
        clsDBase_1 = New System.Data.OleDb.OleDbConnection( _
                       "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")

        ' The first adapter lists every person in サービス実施者. Its row count decides whether this
        ' screen shows anything at all, and its rows 30 to 39 supply the names. All three adapters
        ' share clsDBase_1, but each runs its own query into its own table. The three result sets
        ' are matched only by row position further down, never by key.
        Dim objAdapter_1 As System.Data.OleDb.OleDbDataAdapter
        ' ORDER BY 整理番号 fixes the row order. Names are placed by row position, so this order
        ' decides which person lands on which line of the screen.
        objAdapter_1 = New System.Data.OleDb.OleDbDataAdapter( _
                                "SELECT サービス実施者.* FROM サービス実施者 ORDER BY 整理番号", clsDBase_1)

        ' DbSet_1 is used in two ways below: Rows.Count for the more-than-30 test, and rows 30 to
        ' 39, read by position, for the name boxes.
        Dim DbSet_1 As System.Data.DataTable
        ' Each click that reaches this line makes a new, empty table, so the counts and rows come
        ' from the database as it stands at that click.
        DbSet_1 = New System.Data.DataTable
        ' Fill opens the closed connection itself and closes it again afterwards. No Open or Close
        ' call is needed around any of the Fill calls in this method.
        objAdapter_1.Fill(DbSet_1)

        ' The second adapter reads every row of 基本データ with no filter, so its row count can differ
        ' from the people count. The dependants loop below is bounded by this table's own count,
        ' not by DbSet_1.
        Dim objAdapter_2 As System.Data.OleDb.OleDbDataAdapter
        ' 基本データ supplies the 扶養家族数 that chooses the column pair in the rate table.
        objAdapter_2 = New System.Data.OleDb.OleDbDataAdapter( _
                                "SELECT * FROM 基本データ ORDER BY WoID", clsDBase_1)

        ' DbSet_2 supplies only the 扶養家族数 column; no other field of 基本データ is read in this method.
        Dim DbSet_2 As System.Data.DataTable
        DbSet_2 = New System.Data.DataTable
        ' If 基本データ has 30 rows or fewer, no dependant count is written to the screen, and the rate
        ' blocks then compare whatever text the 扶養家族数 boxes already hold.
        objAdapter_2.Fill(DbSet_2)

        ' The third adapter is the only one with a parameter. Its value is the 対象支給年月 string built
        ' above, so that string's format, for example "H27.07", must match exactly how 支給年月 is
        ' stored in 賞与, or no rows come back.
        Dim objAdapter_3 As System.Data.OleDb.OleDbDataAdapter
        ' Only bonus rows for the computed pay period are returned, each joined to the person's
        ' name through WoID = 整理番号. A bonus row whose WoID has no matching person is dropped by
        ' the inner join.
        objAdapter_3 = New System.Data.OleDb.OleDbDataAdapter( _
                                "SELECT 賞与.*, サービス実施者.氏名 FROM 賞与 INNER JOIN サービス実施者 ON 賞与.WoID = サービス実施者.整理番号 WHERE 支給年月=? ORDER BY 賞与.WoID;", clsDBase_1)
        ' OleDb binds ? placeholders by position, and the "@支給年月" name is not used for matching.
        ' Parameters must therefore be added in the same order as the placeholders.
        objAdapter_3.SelectCommand.Parameters.AddWithValue("@支給年月", 対象支給年月)

        ' DbSet_3 holds only the bonus rows for one period. Its position 30 is therefore the 31st
        ' bonus record of that period, which is not the 31st person in DbSet_1 when someone
        ' earlier in 整理番号 order has no bonus row.
        Dim DbSet_3 As System.Data.DataTable
        DbSet_3 = New System.Data.DataTable
        ' With fewer than 31 rows for the period, the flag loop and the calculation loop below
        ' both have a negative bound and do not run. The names are then filled but none of rows 1
        ' to 10 gets new amounts.
        objAdapter_3.Fill(DbSet_3)

        ' Each array holds one column of the screen's ten rows, in row order. New TextBox(9) gives
        ' ten slots, indexes 0 to 9. The same index must pick the same person's row in every
        ' array.
        Dim txt氏名() As TextBox = New TextBox(9) { _
            txt氏名1, _
            txt氏名2, _
            txt氏名3, _
            txt氏名4, _
            txt氏名5, _
            txt氏名6, _
            txt氏名7, _
            txt氏名8, _
            txt氏名9, _
            txt氏名10 _
            }

        ' These boxes are set from each bonus record, but nothing later in this method reads them.
        ' Pension is computed for every bonus row that is reached, and health insurance is taken
        ' from the 健康保険料 box as it stands.
        Dim 健康保険厚生年金加入() As CheckBox = New CheckBox(9) { _
        chk健康保険厚生年金加入1, _
        chk健康保険厚生年金加入2, _
        chk健康保険厚生年金加入3, _
        chk健康保険厚生年金加入4, _
        chk健康保険厚生年金加入5, _
        chk健康保険厚生年金加入6, _
        chk健康保険厚生年金加入7, _
        chk健康保険厚生年金加入8, _
        chk健康保険厚生年金加入9, _
        chk健康保険厚生年金加入10 _
        }

        ' The nursing-care boxes likewise mirror the record only. 介護保険料 is not derived from them
        ' here; its current text goes straight into the social insurance total.
        Dim 介護保険該当() As CheckBox = New CheckBox(9) { _
        chk介護保険該当1, _
        chk介護保険該当2, _
        chk介護保険該当3, _
        chk介護保険該当4, _
        chk介護保険該当5, _
        chk介護保険該当6, _
        chk介護保険該当7, _
        chk介護保険該当8, _
        chk介護保険該当9, _
        chk介護保険該当10 _
        }

        ' These are the only flag boxes read back in the calculation loop. The flag loop fills
        ' them first over the same index range, so the employment insurance step sees the value
        ' just copied from the current bonus record.
        Dim 雇用保険加入() As CheckBox = New CheckBox(9) { _
        chk雇用保険に加入1, _
        chk雇用保険に加入2, _
         chk雇用保険に加入3, _
         chk雇用保険に加入4, _
         chk雇用保険に加入5, _
         chk雇用保険に加入6, _
         chk雇用保険に加入7, _
         chk雇用保険に加入8, _
         chk雇用保険に加入9, _
         chk雇用保険に加入10 _
         }

        ' Each box receives 扶養家族数 from 基本データ. Its text is then compared as a number with 0 to 7 to
        ' choose which pair of grid columns holds the band bounds for that screen row.
        Dim 扶養家族数() As TextBox = New TextBox(9) { _
        txt扶養家族数1, _
        txt扶養家族数2, _
        txt扶養家族数3, _
        txt扶養家族数4, _
        txt扶養家族数5, _
        txt扶養家族数6, _
        txt扶養家族数7, _
                txt扶養家族数8, _
        txt扶養家族数9, _
        txt扶養家族数10 _
        }

        ' A box here is written only in the 7月度 and 12月度 branches; in any other month the rate
        ' lookup reads whatever the box already shows. Every band test passes this text through
        ' Int, so the amount is cut to whole yen before it meets the bounds. For example,
        ' 274,000.9 is compared as 274,000.
        Dim 前月の課税対象額() As TextBox = New TextBox(9) { _
    txt前月の課税対象額1, _
    txt前月の課税対象額2, _
    txt前月の課税対象額3, _
    txt前月の課税対象額4, _
    txt前月の課税対象額5, _
    txt前月の課税対象額6, _
    txt前月の課税対象額7, _
    txt前月の課税対象額8, _
    txt前月の課税対象額9, _
    txt前月の課税対象額10 _
    }

        ' This box carries the result of the band lookup to the tax step. The lookup writes a
        ' percentage such as 4.084 into it as text, and the tax step reads it back with Val and
        ' divides by 100.
        Dim 課税対象額に対する所得税率() As TextBox = New TextBox(9) { _
txt課税対象額に対する所得税率1, _
txt課税対象額に対する所得税率2, _
txt課税対象額に対する所得税率3, _
txt課税対象額に対する所得税率4, _
txt課税対象額に対する所得税率5, _
txt課税対象額に対する所得税率6, _
txt課税対象額に対する所得税率7, _
txt課税対象額に対する所得税率8, _
txt課税対象額に対する所得税率9, _
txt課税対象額に対する所得税率10 _
}

        ' The bonus amount boxes are read but never written in this method. The amount used for
        ' pension and the totals is whatever the screen shows when the button is clicked, not a
        ' value taken from DbSet_3.
        Dim 賞与額() As TextBox = New TextBox(9) { _
txt賞与額1, _
txt賞与額2, _
txt賞与額3, _
txt賞与額4, _
txt賞与額5, _
txt賞与額6, _
txt賞与額7, _
txt賞与額8, _
txt賞与額9, _
txt賞与額10 _
}

        ' This box receives a straight copy of the bonus amount text, so here the bonus total
        ' equals the bonus and no other allowance is added to it.
        Dim 賞与及び諸手当の合計() As TextBox = New TextBox(9) { _
txt賞与及び諸手当の合計1, _
txt賞与及び諸手当の合計2, _
txt賞与及び諸手当の合計3, _
txt賞与及び諸手当の合計4, _
txt賞与及び諸手当の合計5, _
txt賞与及び諸手当の合計6, _
txt賞与及び諸手当の合計7, _
txt賞与及び諸手当の合計8, _
txt賞与及び諸手当の合計9, _
txt賞与及び諸手当の合計10 _
}
        ' This box is only read. Its value adds to total pay and, through total pay, to employment
        ' insurance. It is not part of 賞与及び諸手当の合計, so it stays out of the tax base.
        Dim その他の非課税分() As TextBox = New TextBox(9) { _
txtその他の非課税分1, _
txtその他の非課税分2, _
txtその他の非課税分3, _
txtその他の非課税分4, _
txtその他の非課税分5, _
txtその他の非課税分6, _
txtその他の非課税分7, _
txtその他の非課税分8, _
txtその他の非課税分9, _
txtその他の非課税分10 _
}

        ' Total pay is the bonus total plus the non-taxable part, both read with Val. For 300,000
        ' and 5,555 the box shows 305,555.
        Dim 総支給額() As TextBox = New TextBox(9) { _
txt総支給額1, _
txt総支給額2, _
txt総支給額3, _
txt総支給額4, _
txt総支給額5, _
txt総支給額6, _
txt総支給額7, _
txt総支給額8, _
txt総支給額9, _
txt総支給額10 _
}
        ' Health insurance is not computed anywhere in this method. Its existing text is added to
        ' the social insurance total as it stands, and a blank box adds 0.
        Dim 健康保険料() As TextBox = New TextBox(9) { _
txt健康保険料1, _
txt健康保険料2, _
txt健康保険料3, _
txt健康保険料4, _
txt健康保険料5, _
txt健康保険料6, _
txt健康保険料7, _
txt健康保険料8, _
txt健康保険料9, _
txt健康保険料10 _
}
        ' Nursing care insurance is likewise only read, then added with Val into the social
        ' insurance total.
        Dim 介護保険料() As TextBox = New TextBox(9) { _
txt介護保険料1, _
txt介護保険料2, _
txt介護保険料3, _
txt介護保険料4, _
txt介護保険料5, _
txt介護保険料6, _
txt介護保険料7, _
txt介護保険料8, _
txt介護保険料9, _
txt介護保険料10 _
}

        ' Pension is the only social insurance amount worked out here from a database rate. With a
        ' 305,555 bonus and a rate of 18.3, 305,555 × 18.3 / 100 / 2 = 27,958.28, and Int keeps
        ' 27,958.
        Dim 厚生年金保険料() As TextBox = New TextBox(9) { _
txt厚生年金保険料1, _
txt厚生年金保険料2, _
txt厚生年金保険料3, _
txt厚生年金保険料4, _
txt厚生年金保険料5, _
txt厚生年金保険料6, _
txt厚生年金保険料7, _
txt厚生年金保険料8, _
txt厚生年金保険料9, _
txt厚生年金保険料10 _
}
        ' Employment insurance is based on total pay. A non-taxable amount therefore raises it
        ' even though it does not raise the tax base: 300,000 gives 1,800, and 300,000 plus 5,555
        ' gives 1,833.33.
        Dim 雇用保険料() As TextBox = New TextBox(9) { _
txt雇用保険料1, _
txt雇用保険料2, _
txt雇用保険料3, _
txt雇用保険料4, _
txt雇用保険料5, _
txt雇用保険料6, _
txt雇用保険料7, _
txt雇用保険料8, _
txt雇用保険料9, _
txt雇用保険料10 _
}
        ' The adjustment box is set to 0 and is not one of the four amounts added into the social
        ' insurance total, so it has no effect on any amount computed below.
        Dim 社会保険料調整額() As TextBox = New TextBox(9) { _
txt社会保険料調整額1, _
txt社会保険料調整額2, _
txt社会保険料調整額3, _
txt社会保険料調整額4, _
txt社会保険料調整額5, _
txt社会保険料調整額6, _
txt社会保険料調整額7, _
txt社会保険料調整額8, _
txt社会保険料調整額9, _
txt社会保険料調整額10 _
}
        ' The social insurance total feeds two later steps. It is subtracted from the bonus total
        ' to give the tax base, and it is added to the tax total to give total deductions.
        Dim 社会保険料控除額の合計() As TextBox = New TextBox(9) { _
txt社会保険料控除額の合計1, _
txt社会保険料控除額の合計2, _
txt社会保険料控除額の合計3, _
txt社会保険料控除額の合計4, _
txt社会保険料控除額の合計5, _
txt社会保険料控除額の合計6, _
txt社会保険料控除額の合計7, _
txt社会保険料控除額の合計8, _
txt社会保険料控除額の合計9, _
txt社会保険料控除額の合計10 _
}

        ' The tax base is 賞与及び諸手当の合計 minus the social insurance total. With 300,000 and 44,250 it
        ' comes to 255,750.
        Dim 課税対象額() As TextBox = New TextBox(9) { _
txt課税対象額1, _
txt課税対象額2, _
txt課税対象額3, _
txt課税対象額4, _
txt課税対象額5, _
txt課税対象額6, _
txt課税対象額7, _
txt課税対象額8, _
txt課税対象額9, _
txt課税対象額10 _
}
        ' Withholding tax is the tax base times the rate, divided by 100, with both read back from
        ' their boxes with Val. For example, 255,750 at 4.084 gives 10,444.83.
        Dim 源泉所得税() As TextBox = New TextBox(9) { _
txt源泉所得税1, _
txt源泉所得税2, _
txt源泉所得税3, _
txt源泉所得税4, _
txt源泉所得税5, _
txt源泉所得税6, _
txt源泉所得税7, _
txt源泉所得税8, _
txt源泉所得税9, _
txt源泉所得税10 _
}
        ' Resident tax is set to 0 on each pass, so the tax total below equals the withholding
        ' tax.
        Dim 住民税() As TextBox = New TextBox(9) { _
txt住民税1, _
txt住民税2, _
txt住民税3, _
txt住民税4, _
txt住民税5, _
txt住民税6, _
txt住民税7, _
txt住民税8, _
txt住民税9, _
txt住民税10 _
}
        ' The tax total is withholding tax plus resident tax. With resident tax at 0, 10,444.83
        ' stays 10,444.83.
        Dim 税金等控除額の合計() As TextBox = New TextBox(9) { _
txt税金等控除額の合計1, _
txt税金等控除額の合計2, _
txt税金等控除額の合計3, _
txt税金等控除額の合計4, _
txt税金等控除額の合計5, _
txt税金等控除額の合計6, _
txt税金等控除額の合計7, _
txt税金等控除額の合計8, _
txt税金等控除額の合計9, _
txt税金等控除額の合計10 _
}
        ' Total deductions are the social insurance total plus the tax total: 44,250 + 10,444.83 =
        ' 54,694.83.
        Dim 総控除額() As TextBox = New TextBox(9) { _
txt総控除額1, _
txt総控除額2, _
txt総控除額3, _
txt総控除額4, _
txt総控除額5, _
txt総控除額6, _
txt総控除額7, _
txt総控除額8, _
txt総控除額9, _
txt総控除額10 _
}
        ' This box is set to 0 on each pass and is not read by any sum in this method.
        Dim 税還付() As TextBox = New TextBox(9) { _
txt税還付1, _
txt税還付2, _
txt税還付3, _
txt税還付4, _
txt税還付5, _
txt税還付6, _
txt税還付7, _
txt税還付8, _
txt税還付9, _
txt税還付10 _
}
        ' This box is also set to 0 and is left out of net pay, so a non-zero value here could not
        ' change the result.
        Dim 年末調整不足額() As TextBox = New TextBox(9) { _
txt年末調整不足額1, _
txt年末調整不足額2, _
txt年末調整不足額3, _
txt年末調整不足額4, _
txt年末調整不足額5, _
txt年末調整不足額6, _
txt年末調整不足額7, _
txt年末調整不足額8, _
txt年末調整不足額9, _
txt年末調整不足額10 _
}
        ' Net pay is total pay minus total deductions, with no rounding. With 300,000 and
        ' 54,694.83 it shows 245,305.17.
        Dim 差引支給額() As TextBox = New TextBox(9) { _
txt差引支給額1, _
txt差引支給額2, _
txt差引支給額3, _
txt差引支給額4, _
txt差引支給額5, _
txt差引支給額6, _
txt差引支給額7, _
txt差引支給額8, _
txt差引支給額9, _
txt差引支給額10 _
}


        ' This screen handles only the 31st to 40th person, on screen rows 1 to 10, so it runs
        ' only when more than 30 people are registered. With 30 or fewer, the message below is shown.
        If DbSet_1.Rows.Count > 30 Then
            ' The handler runs on Click, so this test keeps it from filling the list unless the
            ' button is actually selected.
            If RadioButton4.Checked = True Then
                ' The loop bound keeps the index inside both the ten boxes and the table. With 35
                ' people, Min(35, 40) − 31 = 4, so i runs from 0 to 4 and fills screen rows 1 to 5
                ' from table rows 30 to 34. With 50 people the bound is 40 − 31 = 9, and people
                ' after the 40th are not shown. Screen rows beyond the last person, such as rows 6
                ' to 10 with 35 people, are not cleared and keep their earlier text.
                Dim i As Integer
                ' Row index 30 is the 31st person in 整理番号 order, shown on screen row 1.
                For i = 0 To Math.Min(DbSet_1.Rows.Count, 40) - 31
                    ' ToString turns a DBNull name into an empty string, so a person with no name
                    ' shows as a blank box instead of raising an error.
                    txt氏名(i).Text = DbSet_1(i + 30)("氏名").ToString
                Next i

                ' The same bound arithmetic applies here. With 28 rows in 基本データ the end value is
                ' 28 − 31 = −3, and a For loop whose end is below its start does not run.
                Dim ii As Integer
                ' This loop is bounded by the 基本データ row count, not by the number of people. That
                ' query's rows come in WoID order and are matched to people by position.
                For ii = 0 To Math.Min(DbSet_2.Rows.Count, 40) - 31
                    扶養家族数(ii).Text = DbSet_2(ii + 30)("扶養家族数").ToString
                Next ii




                ' The flags are set in their own loop before the calculation loop and over the
                ' same range. Each calculation pass can then read the employment flag of its own
                ' row.
                Dim iv As Integer
                ' Row positions in DbSet_3 serve as the person index for all remaining columns.
                ' The bonus rows must come back in the same order as the people list, or flags,
                ' rates and amounts land on the wrong person.
                For iv = 0 To Math.Min(DbSet_3.Rows.Count, 40) - 31
                    ' The three flags are copied from the bonus record into the row's checkboxes.
                    ' Only 雇用保険加入 is read back further down, to decide employment insurance.
                    If DbSet_3(iv + 30)("健康保険厚生年金の加入") = True Then
                        健康保険厚生年金加入(iv).Checked = True
                    Else
                        健康保険厚生年金加入(iv).Checked = False
                    End If

                    ' Each checkbox is set when the field is True and cleared otherwise. A tick
                    ' left from an earlier click does not carry over to any row this loop reaches.
                    If DbSet_3(iv + 30)("介護保険40歳以上65歳未満に該当") = True Then
                        介護保険該当(iv).Checked = True
                    Else
                        介護保険該当(iv).Checked = False
                    End If

                    ' This is the flag the calculation loop checks to choose between 6/1000 of
                    ' total pay and 0 for employment insurance.
                    If DbSet_3(iv + 30)("雇用保険の加入") = True Then
                        雇用保険加入(iv).Checked = True
                    Else
                        雇用保険加入(iv).Checked = False
                    End If
                Next iv


                ' iii uses the same bound as iv, so every row that got its flags above also gets
                ' its amounts here. With 33 bonus rows for the period, Min(33, 40) − 31 = 2, and
                ' passes 0, 1 and 2 fill screen rows 1 to 3.
                Dim iii As Integer
                ' There is one pass per bonus row from position 30 on. Each pass fills that row's
                ' tax rate, pay totals, deductions and net pay, in that order, because each step
                ' reads the boxes written by the step before.
                For iii = 0 To Math.Min(DbSet_3.Rows.Count, 40) - 31


                    ' For the "7月度" period, the previous pay comes from the 給与 record for July of
                    ' the chosen year. The year digits are taken from 登録.cbo実施年月.Text, so "H27.06"
                    ' looks up "H27.07". For periods other than 7月度 and 12月度, this box is not
                    ' written here and keeps its current text.
                    If 実施月.Text = "7月度" Then
                        ' The adapter, its query and its table are all created anew inside the
                        ' pass. With ten screen rows to fill in 7月度, the same 給与 query therefore
                        ' runs ten times.
                        Dim objAdapter_K7 As System.Data.OleDb.OleDbDataAdapter
                        ' The query does not depend on iii, so every pass fetches the same rows.
                        ' Rows are ordered by WoID and picked by position. The 給与 rows for that
                        ' month must therefore line up one-for-one with the bonus rows, or a
                        ' person gets someone else's previous pay.
                        objAdapter_K7 = New System.Data.OleDb.OleDbDataAdapter( _
                       "SELECT 給与.* FROM 給与 " & _
                        "WHERE 給与.実施年月 =? " & _
                        "ORDER BY 給与.WoID;", clsDBase_1)
                        ' The month key is built from the chosen text, not from 対象支給年月, so the two
                        ' can name different years or months. For example, if "H26.06" is chosen
                        ' in 2015, the bonus rows come from "H26.06" while the previous pay comes
                        ' from "H26.07".
                        objAdapter_K7.SelectCommand.Parameters.AddWithValue("@実施年月", "H" & Mid(登録.cbo実施年月.Text, 2, 2) & ".07")

                        ' Row iii + 30 of this table is read directly, so the month's 給与 result
                        ' needs at least iii + 31 rows. With fewer, reading that row raises an
                        ' index error partway through the pass.
                        Dim DbSet_K7 As System.Data.DataTable
                        DbSet_K7 = New System.Data.DataTable
                        ' Last month's taxable pay is total pay minus total social insurance. Val
                        ' turns blank or non-numeric fields into 0. For example, 320,000 minus
                        ' 46,000 gives 274,000.
                        objAdapter_K7.Fill(DbSet_K7)
                        前月の課税対象額(iii).Text = Val(DbSet_K7(iii + 30)("総支給額").ToString) - Val(DbSet_K7(iii + 30)("社会保険料控除額の合計").ToString)
                    End If

                    ' This is the same lookup for "12月度", reading the chosen year's December pay
                    ' record. For example, "H27.11" looks up "H27.12".
                    If 実施月.Text = "12月度" Then
                        ' The 12月度 branch repeats the 7月度 one with its own adapter and table. The
                        ' two tests compare 実施月.Text with different strings, so at most one of
                        ' them runs on a pass.
                        Dim objAdapter_K12 As System.Data.OleDb.OleDbDataAdapter
                        objAdapter_K12 = New System.Data.OleDb.OleDbDataAdapter( _
                       "SELECT 給与.* FROM 給与 " & _
                        "WHERE 給与.実施年月 =? " & _
                        "ORDER BY 給与.WoID;", clsDBase_1)
                        ' Only the ".12" suffix differs from the July key. The year digits again
                        ' come from characters 2 and 3 of the chosen text.
                        objAdapter_K12.SelectCommand.Parameters.AddWithValue("@実施年月", "H" & Mid(登録.cbo実施年月.Text, 2, 2) & ".12")

                        Dim DbSet_K12 As System.Data.DataTable
                        DbSet_K12 = New System.Data.DataTable
                        ' As with July, row iii + 30 must exist in this result. The value written
                        ' is that row's total pay minus its social insurance total; for example,
                        ' 350,000 − 52,000 gives 298,000.
                        objAdapter_K12.Fill(DbSet_K12)

                        前月の課税対象額(iii).Text = Val(DbSet_K12(iii + 30)("総支給額").ToString) - Val(DbSet_K12(iii + 30)("社会保険料控除額の合計").ToString)
                    End If

                    '給与賞与に対する源泉徴収税額の算出率の表
                    If 扶養家族数(iii).Text = 0 Then
                        ' This is the rate lookup for 0 dependants. Each dependant count n uses a
                        ' pair of table columns: Cells(2n+1) holds a band's lower bound and
                        ' Cells(2n+2) its upper bound, both in thousands of yen, hence the * 1000.
                        ' Int rounds the previous month's taxable pay down to a whole number
                        ' before comparing. A band includes its lower bound and excludes its upper
                        ' one, so a row holding 68 and 79 covers 68,000 to 78,999 yen. Rates are
                        ' in percent and are divided by 100 when the tax is worked out.
                        With 賞与計算関連.賞与に対する源泉徴収税額の算出率の表DataGridView
                            ' Row 0 has only an upper bound, so anything below it gets a rate of
                            ' 0.
                            If Int(前月の課税対象額(iii).Text) < .Rows(0).Cells(2).Value * 1000 Then
                                課税対象額に対する所得税率(iii).Text = 0
                            End If
                            ' These are separate Ifs, not ElseIf, so every band is tested. Where
                            ' bands overlap, the last match wins. A value that falls in a gap
                            ' between bands leaves the rate box holding its previous text.
                            If Int(前月の課税対象額(iii).Text) >= .Rows(1).Cells(1).Value * 1000 And _
                                Int(前月の課税対象額(iii).Text) < .Rows(1).Cells(2).Value * 1000 Then
                                課税対象額に対する所得税率(iii).Text = 2.042
                            End If
                            ' Here is a trace for 0 dependants. If row 2 held 79 and 252 in
                            ' columns 1 and 2, an amount of 150,000 would pass both 150,000 >=
                            ' 79,000 and 150,000 < 252,000, and the box would get 4.084. At
                            ' exactly 252,000 this test fails, and the amount can only be matched
                            ' by a later row.
                            If Int(前月の課税対象額(iii).Text) >= .Rows(2).Cells(1).Value * 1000 And _
                                Int(前月の課税対象額(iii).Text) < .Rows(2).Cells(2).Value * 1000 Then
                                課税対象額に対する所得税率(iii).Text = 4.084
                            End If
                            If Int(前月の課税対象額(iii).Text) >= .Rows(3).Cells(1).Value * 1000 And _
                                Int(前月の課税対象額(iii).Text) < .Rows(3).Cells(2).Value * 1000 Then
                                課税対象額に対する所得税率(iii).Text = 6.126
                            End If
                            ' Only the band bounds come from the grid. Each rate is the literal
                            ' written in this code, so the same twenty rates apply whatever the
                            ' dependant count, and changing a rate means editing all eight blocks.
                            If Int(前月の課税対象額(iii).Text) >= .Rows(4).Cells(1).Value * 1000 And _
                                Int(前月の課税対象額(iii).Text) < .Rows(4).Cells(2).Value * 1000 Then
                                課税対象額に対する所得税率(iii).Text = 8.168
                            End If
                            If Int(前月の課税対象額(iii).Text) >= .Rows(5).Cells(1).Value * 1000 And _
                                Int(前月の課税対象額(iii).Text) < .Rows(5).Cells(2).Value * 1000 Then
                                課税対象額に対する所得税率(iii).Text = 10.21
                            End If
                            If Int(前月の課税対象額(iii).Text) >= .Rows(6).Cells(1).Value * 1000 And _
                                Int(前月の課税対象額(iii).Text) < .Rows(6).Cells(2).Value * 1000 Then
                                課税対象額に対する所得税率(iii).Text = 12.252
                            End If
                            ' Rows 1 to 16 follow a fixed step: row n gets n × 2.042, so row 7
                            ' gives 14.294 and row 8 gives 16.336.
                            If Int(前月の課税対象額(iii).Text) >= .Rows(7).Cells(1).Value * 1000 And _
                                Int(前月の課税対象額(iii).Text) < .Rows(7).Cells(2).Value * 1000 Then
                                課税対象額に対する所得税率(iii).Text = 14.294
                            End If
                            If Int(前月の課税対象額(iii).Text) >= .Rows(8).Cells(1).Value * 1000 And _
                                Int(前月の課税対象額(iii).Text) < .Rows(8).Cells(2).Value * 1000 Then
                                課税対象額に対する所得税率(iii).Text = 16.336
                            End If
                            If Int(前月の課税対象額(iii).Text) >= .Rows(9).Cells(1).Value * 1000 And _
                                Int(前月の課税対象額(iii).Text) < .Rows(9).Cells(2).Value * 1000 Then
                                課税対象額に対する所得税率(iii).Text = 18.378
                            End If
                            If Int(前月の課税対象額(iii).Text) >= .Rows(10).Cells(1).Value * 1000 And _
                                Int(前月の課税対象額(iii).Text) < .Rows(10).Cells(2).Value * 1000 Then
                                課税対象額に対する所得税率(iii).Text = 20.42
                            End If
                            If Int(前月の課税対象額(iii).Text) >= .Rows(11).Cells(1).Value * 1000 And _
                                Int(前月の課税対象額(iii).Text) < .Rows(11).Cells(2).Value * 1000 Then
                                課税対象額に対する所得税率(iii).Text = 22.462
                            End If
                            If Int(前月の課税対象額(iii).Text) >= .Rows(12).Cells(1).Value * 1000 And _
                                Int(前月の課税対象額(iii).Text) < .Rows(12).Cells(2).Value * 1000 Then
                                課税対象額に対する所得税率(iii).Text = 24.504
                            End If
                            If Int(前月の課税対象額(iii).Text) >= .Rows(13).Cells(1).Value * 1000 And _
                                Int(前月の課税対象額(iii).Text) < .Rows(13).Cells(2).Value * 1000 Then
                                課税対象額に対する所得税率(iii).Text = 26.546
                            End If
                            If Int(前月の課税対象額(iii).Text) >= .Rows(14).Cells(1).Value * 1000 And _
                                Int(前月の課税対象額(iii).Text) < .Rows(14).Cells(2).Value * 1000 Then
                                課税対象額に対する所得税率(iii).Text = 28.588
                            End If
                            If Int(前月の課税対象額(iii).Text) >= .Rows(15).Cells(1).Value * 1000 And _
                                Int(前月の課税対象額(iii).Text) < .Rows(15).Cells(2).Value * 1000 Then
                                課税対象額に対する所得税率(iii).Text = 30.63
                            End If
                            If Int(前月の課税対象額(iii).Text) >= .Rows(16).Cells(1).Value * 1000 And _
                                Int(前月の課税対象額(iii).Text) < .Rows(16).Cells(2).Value * 1000 Then
                                課税対象額に対する所得税率(iii).Text = 32.672
                            End If
                            ' From row 17 the steps no longer follow n × 2.042. Row 17 gives
                            ' 35.735 rather than 34.714, so a new rate cannot be inferred from its
                            ' row number.
                            If Int(前月の課税対象額(iii).Text) >= .Rows(17).Cells(1).Value * 1000 And _
                            Int(前月の課税対象額(iii).Text) < .Rows(17).Cells(2).Value * 1000 Then
                                課税対象額に対する所得税率(iii).Text = 35.735
                            End If
                            ' Row 18 is the last band with an upper bound. An amount at or above
                            ' that bound is handled only by the open-ended row 19 test.
                            If Int(前月の課税対象額(iii).Text) >= .Rows(18).Cells(1).Value * 1000 And _
                                Int(前月の課税対象額(iii).Text) < .Rows(18).Cells(2).Value * 1000 Then
                                課税対象額に対する所得税率(iii).Text = 38.798
                            End If
                            ' Row 19 is open-ended: any amount at or above its lower bound gets
                            ' the top rate.
                            If Int(前月の課税対象額(iii).Text) >= .Rows(19).Cells(1).Value * 1000 Then
                                課税対象額に対する所得税率(iii).Text = 40.84
                            End If
                        End With
                    End If
                    '給与賞与に対する源泉徴収税額の算出率の表
                    If 扶養家族数(iii).Text = 1 Then
                        ' This is the same lookup for 1 dependant, using columns 3 (lower) and 4
                        ' (upper).
                        With 賞与計算関連.賞与に対する源泉徴収税額の算出率の表DataGridView
                            ' For 1 dependant the zero band is tested against column 4 of row 0
                            ' alone; column 3 of row 0 is never read in this block.
                            If Int(前月の課税対象額(iii).Text) < .Rows(0).Cells(4).Value * 1000 Then
                                課税対象額に対する所得税率(iii).Text = 0
                            End If
                            If Int(前月の課税対象額(iii).Text) >= .Rows(1).Cells(3).Value * 1000 And _
                                Int(前月の課税対象額(iii).Text) < .Rows(1).Cells(4).Value * 1000 Then
                                課税対象額に対する所得税率(iii).Text = 2.042
                            End If
                            If Int(前月の課税対象額(iii).Text) >= .Rows(2).Cells(3).Value * 1000 And _
                                Int(前月の課税対象額(iii).Text) < .Rows(2).Cells(4).Value * 1000 Then
                                課税対象額に対する所得税率(iii).Text = 4.084
                            End If
                            If Int(前月の課税対象額(iii).Text) >= .Rows(3).Cells(3).Value * 1000 And _
                                Int(前月の課税対象額(iii).Text) < .Rows(3).Cells(4).Value * 1000 Then
                                課税対象額に対する所得税率(iii).Text = 6.126
                            End If
                            If Int(前月の課税対象額(iii).Text) >= .Rows(4).Cells(3).Value * 1000 And _
                                Int(前月の課税対象額(iii).Text) < .Rows(4).Cells(4).Value * 1000 Then
                                課税対象額に対する所得税率(iii).Text = 8.168
                            End If
                            If Int(前月の課税対象額(iii).Text) >= .Rows(5).Cells(3).Value * 1000 And _
                                Int(前月の課税対象額(iii).Text) < .Rows(5).Cells(4).Value * 1000 Then
                                課税対象額に対する所得税率(iii).Text = 10.21
                            End If
                            If Int(前月の課税対象額(iii).Text) >= .Rows(6).Cells(3).Value * 1000 And _
                                Int(前月の課税対象額(iii).Text) < .Rows(6).Cells(4).Value * 1000 Then
                                課税対象額に対する所得税率(iii).Text = 12.252
                            End If
                            If Int(前月の課税対象額(iii).Text) >= .Rows(7).Cells(3).Value * 1000 And _
                                Int(前月の課税対象額(iii).Text) < .Rows(7).Cells(4).Value * 1000 Then
                                課税対象額に対する所得税率(iii).Text = 14.294
                            End If
                            If Int(前月の課税対象額(iii).Text) >= .Rows(8).Cells(3).Value * 1000 And _
                                Int(前月の課税対象額(iii).Text) < .Rows(8).Cells(4).Value * 1000 Then
                                課税対象額に対する所得税率(iii).Text = 16.336
                            End If
                            If Int(前月の課税対象額(iii).Text) >= .Rows(9).Cells(3).Value * 1000 And _
                                Int(前月の課税対象額(iii).Text) < .Rows(9).Cells(4).Value * 1000 Then
                                課税対象額に対する所得税率(iii).Text = 18.378
                            End If
                            If Int(前月の課税対象額(iii).Text) >= .Rows(10).Cells(3).Value * 1000 And _
                                Int(前月の課税対象額(iii).Text) < .Rows(10).Cells(4).Value * 1000 Then
                                課税対象額に対する所得税率(iii).Text = 20.42
                            End If
                            If Int(前月の課税対象額(iii).Text) >= .Rows(11).Cells(3).Value * 1000 And _
                                Int(前月の課税対象額(iii).Text) < .Rows(11).Cells(4).Value * 1000 Then
                                課税対象額に対する所得税率(iii).Text = 22.462
                            End If
                            If Int(前月の課税対象額(iii).Text) >= .Rows(12).Cells(3).Value * 1000 And _
                                Int(前月の課税対象額(iii).Text) < .Rows(12).Cells(4).Value * 1000 Then
                                課税対象額に対する所得税率(iii).Text = 24.504
                            End If
                            If Int(前月の課税対象額(iii).Text) >= .Rows(13).Cells(3).Value * 1000 And _
                                Int(前月の課税対象額(iii).Text) < .Rows(13).Cells(4).Value * 1000 Then
                                課税対象額に対する所得税率(iii).Text = 26.546
                            End If
                            If Int(前月の課税対象額(iii).Text) >= .Rows(14).Cells(3).Value * 1000 And _
                                Int(前月の課税対象額(iii).Text) < .Rows(14).Cells(4).Value * 1000 Then
                                課税対象額に対する所得税率(iii).Text = 28.588
                            End If
                            If Int(前月の課税対象額(iii).Text) >= .Rows(15).Cells(3).Value * 1000 And _
                                Int(前月の課税対象額(iii).Text) < .Rows(15).Cells(4).Value * 1000 Then
                                課税対象額に対する所得税率(iii).Text = 30.63
                            End If
                            If Int(前月の課税対象額(iii).Text) >= .Rows(16).Cells(3).Value * 1000 And _
                                Int(前月の課税対象額(iii).Text) < .Rows(16).Cells(4).Value * 1000 Then
                                課税対象額に対する所得税率(iii).Text = 32.672
                            End If
                            If Int(前月の課税対象額(iii).Text) >= .Rows(17).Cells(3).Value * 1000 And _
                            Int(前月の課税対象額(iii).Text) < .Rows(17).Cells(4).Value * 1000 Then
                                課税対象額に対する所得税率(iii).Text = 35.735
                            End If
                            If Int(前月の課税対象額(iii).Text) >= .Rows(18).Cells(3).Value * 1000 And _
                                Int(前月の課税対象額(iii).Text) < .Rows(18).Cells(4).Value * 1000 Then
                                課税対象額に対する所得税率(iii).Text = 38.798
                            End If
                            If Int(前月の課税対象額(iii).Text) >= .Rows(19).Cells(3).Value * 1000 Then
                                課税対象額に対する所得税率(iii).Text = 40.84
                            End If
                        End With
                    End If
                    '給与賞与に対する源泉徴収税額の算出率の表
                    If 扶養家族数(iii).Text = 2 Then
                        ' This is the same lookup for 2 dependants, using columns 5 (lower) and 6
                        ' (upper).
                        With 賞与計算関連.賞与に対する源泉徴収税額の算出率の表DataGridView
                            ' The dependant blocks are separate Ifs, each comparing the box text
                            ' with a different number, so at most one of the eight runs for a
                            ' given row.
                            If Int(前月の課税対象額(iii).Text) < .Rows(0).Cells(6).Value * 1000 Then
                                課税対象額に対する所得税率(iii).Text = 0
                            End If
                            If Int(前月の課税対象額(iii).Text) >= .Rows(1).Cells(5).Value * 1000 And _
                                Int(前月の課税対象額(iii).Text) < .Rows(1).Cells(6).Value * 1000 Then
                                課税対象額に対する所得税率(iii).Text = 2.042
                            End If
                            ' For example, with 2 dependants, if row 2 held 100 and 250 in columns
                            ' 5 and 6, an amount of 180,000 would get 4.084 here, while under the
                            ' 0-dependant columns the same amount could fall in another band.
                            If Int(前月の課税対象額(iii).Text) >= .Rows(2).Cells(5).Value * 1000 And _
                                Int(前月の課税対象額(iii).Text) < .Rows(2).Cells(6).Value * 1000 Then
                                課税対象額に対する所得税率(iii).Text = 4.084
                            End If
                            If Int(前月の課税対象額(iii).Text) >= .Rows(3).Cells(5).Value * 1000 And _
                                Int(前月の課税対象額(iii).Text) < .Rows(3).Cells(6).Value * 1000 Then
                                課税対象額に対する所得税率(iii).Text = 6.126
                            End If
                            If Int(前月の課税対象額(iii).Text) >= .Rows(4).Cells(5).Value * 1000 And _
                                Int(前月の課税対象額(iii).Text) < .Rows(4).Cells(6).Value * 1000 Then
                                課税対象額に対する所得税率(iii).Text = 8.168
                            End If
                            If Int(前月の課税対象額(iii).Text) >= .Rows(5).Cells(5).Value * 1000 And _
                                Int(前月の課税対象額(iii).Text) < .Rows(5).Cells(6).Value * 1000 Then
                                課税対象額に対する所得税率(iii).Text = 10.21
                            End If
                            If Int(前月の課税対象額(iii).Text) >= .Rows(6).Cells(5).Value * 1000 And _
                                Int(前月の課税対象額(iii).Text) < .Rows(6).Cells(6).Value * 1000 Then
                                課税対象額に対する所得税率(iii).Text = 12.252
                            End If
                            If Int(前月の課税対象額(iii).Text) >= .Rows(7).Cells(5).Value * 1000 And _
                                Int(前月の課税対象額(iii).Text) < .Rows(7).Cells(6).Value * 1000 Then
                                課税対象額に対する所得税率(iii).Text = 14.294
                            End If
                            If Int(前月の課税対象額(iii).Text) >= .Rows(8).Cells(5).Value * 1000 And _
                                Int(前月の課税対象額(iii).Text) < .Rows(8).Cells(6).Value * 1000 Then
                                課税対象額に対する所得税率(iii).Text = 16.336
                            End If
                            If Int(前月の課税対象額(iii).Text) >= .Rows(9).Cells(5).Value * 1000 And _
                                Int(前月の課税対象額(iii).Text) < .Rows(9).Cells(6).Value * 1000 Then
                                課税対象額に対する所得税率(iii).Text = 18.378
                            End If
                            If Int(前月の課税対象額(iii).Text) >= .Rows(10).Cells(5).Value * 1000 And _
                                Int(前月の課税対象額(iii).Text) < .Rows(10).Cells(6).Value * 1000 Then
                                課税対象額に対する所得税率(iii).Text = 20.42
                            End If
                            If Int(前月の課税対象額(iii).Text) >= .Rows(11).Cells(5).Value * 1000 And _
                                Int(前月の課税対象額(iii).Text) < .Rows(11).Cells(6).Value * 1000 Then
                                課税対象額に対する所得税率(iii).Text = 22.462
                            End If
                            If Int(前月の課税対象額(iii).Text) >= .Rows(12).Cells(5).Value * 1000 And _
                                Int(前月の課税対象額(iii).Text) < .Rows(12).Cells(6).Value * 1000 Then
                                課税対象額に対する所得税率(iii).Text = 24.504
                            End If
                            If Int(前月の課税対象額(iii).Text) >= .Rows(13).Cells(5).Value * 1000 And _
                                Int(前月の課税対象額(iii).Text) < .Rows(13).Cells(6).Value * 1000 Then
                                課税対象額に対する所得税率(iii).Text = 26.546
                            End If
                            If Int(前月の課税対象額(iii).Text) >= .Rows(14).Cells(5).Value * 1000 And _
                                Int(前月の課税対象額(iii).Text) < .Rows(14).Cells(6).Value * 1000 Then
                                課税対象額に対する所得税率(iii).Text = 28.588
                            End If
                            If Int(前月の課税対象額(iii).Text) >= .Rows(15).Cells(5).Value * 1000 And _
                                Int(前月の課税対象額(iii).Text) < .Rows(15).Cells(6).Value * 1000 Then
                                課税対象額に対する所得税率(iii).Text = 30.63
                            End If
                            If Int(前月の課税対象額(iii).Text) >= .Rows(16).Cells(5).Value * 1000 And _
                                Int(前月の課税対象額(iii).Text) < .Rows(16).Cells(6).Value * 1000 Then
                                課税対象額に対する所得税率(iii).Text = 32.672
                            End If
                            If Int(前月の課税対象額(iii).Text) >= .Rows(17).Cells(5).Value * 1000 And _
                            Int(前月の課税対象額(iii).Text) < .Rows(17).Cells(6).Value * 1000 Then
                                課税対象額に対する所得税率(iii).Text = 35.735
                            End If
                            If Int(前月の課税対象額(iii).Text) >= .Rows(18).Cells(5).Value * 1000 And _
                                Int(前月の課税対象額(iii).Text) < .Rows(18).Cells(6).Value * 1000 Then
                                課税対象額に対する所得税率(iii).Text = 38.798
                            End If
                            If Int(前月の課税対象額(iii).Text) >= .Rows(19).Cells(5).Value * 1000 Then
                                課税対象額に対する所得税率(iii).Text = 40.84
                            End If
                        End With
                    End If
                    '給与賞与に対する源泉徴収税額の算出率の表
                    If 扶養家族数(iii).Text = 3 Then
                        ' This is the same lookup for 3 dependants, using columns 7 (lower) and 8
                        ' (upper).
                        With 賞与計算関連.賞与に対する源泉徴収税額の算出率の表DataGridView
                            ' Each bound is multiplied by 1000 only inside the comparison. The
                            ' grid cells themselves are not changed, so running the lookup again
                            ' does not scale them twice.
                            If Int(前月の課税対象額(iii).Text) < .Rows(0).Cells(8).Value * 1000 Then
                                課税対象額に対する所得税率(iii).Text = 0
                            End If
                            If Int(前月の課税対象額(iii).Text) >= .Rows(1).Cells(7).Value * 1000 And _
                                Int(前月の課税対象額(iii).Text) < .Rows(1).Cells(8).Value * 1000 Then
                                課税対象額に対する所得税率(iii).Text = 2.042
                            End If
                            If Int(前月の課税対象額(iii).Text) >= .Rows(2).Cells(7).Value * 1000 And _
                                Int(前月の課税対象額(iii).Text) < .Rows(2).Cells(8).Value * 1000 Then
                                課税対象額に対する所得税率(iii).Text = 4.084
                            End If
                            If Int(前月の課税対象額(iii).Text) >= .Rows(3).Cells(7).Value * 1000 And _
                                Int(前月の課税対象額(iii).Text) < .Rows(3).Cells(8).Value * 1000 Then
                                課税対象額に対する所得税率(iii).Text = 6.126
                            End If
                            ' For 3 dependants an amount just under a lower bound, such as 98,999
                            ' against a bound of 99, fails this test and is matched only by the
                            ' band below it, if one covers it.
                            If Int(前月の課税対象額(iii).Text) >= .Rows(4).Cells(7).Value * 1000 And _
                                Int(前月の課税対象額(iii).Text) < .Rows(4).Cells(8).Value * 1000 Then
                                課税対象額に対する所得税率(iii).Text = 8.168
                            End If
                            If Int(前月の課税対象額(iii).Text) >= .Rows(5).Cells(7).Value * 1000 And _
                                Int(前月の課税対象額(iii).Text) < .Rows(5).Cells(8).Value * 1000 Then
                                課税対象額に対する所得税率(iii).Text = 10.21
                            End If
                            If Int(前月の課税対象額(iii).Text) >= .Rows(6).Cells(7).Value * 1000 And _
                                Int(前月の課税対象額(iii).Text) < .Rows(6).Cells(8).Value * 1000 Then
                                課税対象額に対する所得税率(iii).Text = 12.252
                            End If
                            If Int(前月の課税対象額(iii).Text) >= .Rows(7).Cells(7).Value * 1000 And _
                                Int(前月の課税対象額(iii).Text) < .Rows(7).Cells(8).Value * 1000 Then
                                課税対象額に対する所得税率(iii).Text = 14.294
                            End If
                            If Int(前月の課税対象額(iii).Text) >= .Rows(8).Cells(7).Value * 1000 And _
                                Int(前月の課税対象額(iii).Text) < .Rows(8).Cells(8).Value * 1000 Then
                                課税対象額に対する所得税率(iii).Text = 16.336
                            End If
                            If Int(前月の課税対象額(iii).Text) >= .Rows(9).Cells(7).Value * 1000 And _
                                Int(前月の課税対象額(iii).Text) < .Rows(9).Cells(8).Value * 1000 Then
                                課税対象額に対する所得税率(iii).Text = 18.378
                            End If
                            If Int(前月の課税対象額(iii).Text) >= .Rows(10).Cells(7).Value * 1000 And _
                                Int(前月の課税対象額(iii).Text) < .Rows(10).Cells(8).Value * 1000 Then
                                課税対象額に対する所得税率(iii).Text = 20.42
                            End If
                            If Int(前月の課税対象額(iii).Text) >= .Rows(11).Cells(7).Value * 1000 And _
                                Int(前月の課税対象額(iii).Text) < .Rows(11).Cells(8).Value * 1000 Then
                                課税対象額に対する所得税率(iii).Text = 22.462
                            End If
                            If Int(前月の課税対象額(iii).Text) >= .Rows(12).Cells(7).Value * 1000 And _
                                Int(前月の課税対象額(iii).Text) < .Rows(12).Cells(8).Value * 1000 Then
                                課税対象額に対する所得税率(iii).Text = 24.504
                            End If
                            If Int(前月の課税対象額(iii).Text) >= .Rows(13).Cells(7).Value * 1000 And _
                                Int(前月の課税対象額(iii).Text) < .Rows(13).Cells(8).Value * 1000 Then
                                課税対象額に対する所得税率(iii).Text = 26.546
                            End If
                            If Int(前月の課税対象額(iii).Text) >= .Rows(14).Cells(7).Value * 1000 And _
                                Int(前月の課税対象額(iii).Text) < .Rows(14).Cells(8).Value * 1000 Then
                                課税対象額に対する所得税率(iii).Text = 28.588
                            End If
                            If Int(前月の課税対象額(iii).Text) >= .Rows(15).Cells(7).Value * 1000 And _
                                Int(前月の課税対象額(iii).Text) < .Rows(15).Cells(8).Value * 1000 Then
                                課税対象額に対する所得税率(iii).Text = 30.63
                            End If
                            If Int(前月の課税対象額(iii).Text) >= .Rows(16).Cells(7).Value * 1000 And _
                                Int(前月の課税対象額(iii).Text) < .Rows(16).Cells(8).Value * 1000 Then
                                課税対象額に対する所得税率(iii).Text = 32.672
                            End If
                            If Int(前月の課税対象額(iii).Text) >= .Rows(17).Cells(7).Value * 1000 And _
                            Int(前月の課税対象額(iii).Text) < .Rows(17).Cells(8).Value * 1000 Then
                                課税対象額に対する所得税率(iii).Text = 35.735
                            End If
                            If Int(前月の課税対象額(iii).Text) >= .Rows(18).Cells(7).Value * 1000 And _
                                Int(前月の課税対象額(iii).Text) < .Rows(18).Cells(8).Value * 1000 Then
                                課税対象額に対する所得税率(iii).Text = 38.798
                            End If
                            If Int(前月の課税対象額(iii).Text) >= .Rows(19).Cells(7).Value * 1000 Then
                                課税対象額に対する所得税率(iii).Text = 40.84
                            End If
                        End With
                    End If
                    '給与賞与に対する源泉徴収税額の算出率の表
                    If 扶養家族数(iii).Text = 4 Then
                        ' This is the same lookup for 4 dependants, using columns 9 (lower) and 10
                        ' (upper).
                        With 賞与計算関連.賞与に対する源泉徴収税額の算出率の表DataGridView
                            ' Here is a trace for 4 dependants. A previous taxable amount of
                            ' 274,000.9 is cut by Int to 274,000 and compared against columns 9
                            ' and 10 times 1000, row by row. If row 5 held 270 and 300, the box
                            ' would get 10.21.
                            If Int(前月の課税対象額(iii).Text) < .Rows(0).Cells(10).Value * 1000 Then
                                課税対象額に対する所得税率(iii).Text = 0
                            End If
                            If Int(前月の課税対象額(iii).Text) >= .Rows(1).Cells(9).Value * 1000 And _
                                Int(前月の課税対象額(iii).Text) < .Rows(1).Cells(10).Value * 1000 Then
                                課税対象額に対する所得税率(iii).Text = 2.042
                            End If
                            If Int(前月の課税対象額(iii).Text) >= .Rows(2).Cells(9).Value * 1000 And _
                                Int(前月の課税対象額(iii).Text) < .Rows(2).Cells(10).Value * 1000 Then
                                課税対象額に対する所得税率(iii).Text = 4.084
                            End If
                            If Int(前月の課税対象額(iii).Text) >= .Rows(3).Cells(9).Value * 1000 And _
                                Int(前月の課税対象額(iii).Text) < .Rows(3).Cells(10).Value * 1000 Then
                                課税対象額に対する所得税率(iii).Text = 6.126
                            End If
                            If Int(前月の課税対象額(iii).Text) >= .Rows(4).Cells(9).Value * 1000 And _
                                Int(前月の課税対象額(iii).Text) < .Rows(4).Cells(10).Value * 1000 Then
                                課税対象額に対する所得税率(iii).Text = 8.168
                            End If
                            If Int(前月の課税対象額(iii).Text) >= .Rows(5).Cells(9).Value * 1000 And _
                                Int(前月の課税対象額(iii).Text) < .Rows(5).Cells(10).Value * 1000 Then
                                課税対象額に対する所得税率(iii).Text = 10.21
                            End If
                            If Int(前月の課税対象額(iii).Text) >= .Rows(6).Cells(9).Value * 1000 And _
                                Int(前月の課税対象額(iii).Text) < .Rows(6).Cells(10).Value * 1000 Then
                                課税対象額に対する所得税率(iii).Text = 12.252
                            End If
                            If Int(前月の課税対象額(iii).Text) >= .Rows(7).Cells(9).Value * 1000 And _
                                Int(前月の課税対象額(iii).Text) < .Rows(7).Cells(10).Value * 1000 Then
                                課税対象額に対する所得税率(iii).Text = 14.294
                            End If
                            If Int(前月の課税対象額(iii).Text) >= .Rows(8).Cells(9).Value * 1000 And _
                                Int(前月の課税対象額(iii).Text) < .Rows(8).Cells(10).Value * 1000 Then
                                課税対象額に対する所得税率(iii).Text = 16.336
                            End If
                            If Int(前月の課税対象額(iii).Text) >= .Rows(9).Cells(9).Value * 1000 And _
                                Int(前月の課税対象額(iii).Text) < .Rows(9).Cells(10).Value * 1000 Then
                                課税対象額に対する所得税率(iii).Text = 18.378
                            End If
                            If Int(前月の課税対象額(iii).Text) >= .Rows(10).Cells(9).Value * 1000 And _
                                Int(前月の課税対象額(iii).Text) < .Rows(10).Cells(10).Value * 1000 Then
                                課税対象額に対する所得税率(iii).Text = 20.42
                            End If
                            If Int(前月の課税対象額(iii).Text) >= .Rows(11).Cells(9).Value * 1000 And _
                                Int(前月の課税対象額(iii).Text) < .Rows(11).Cells(10).Value * 1000 Then
                                課税対象額に対する所得税率(iii).Text = 22.462
                            End If
                            If Int(前月の課税対象額(iii).Text) >= .Rows(12).Cells(9).Value * 1000 And _
                                Int(前月の課税対象額(iii).Text) < .Rows(12).Cells(10).Value * 1000 Then
                                課税対象額に対する所得税率(iii).Text = 24.504
                            End If
                            If Int(前月の課税対象額(iii).Text) >= .Rows(13).Cells(9).Value * 1000 And _
                                Int(前月の課税対象額(iii).Text) < .Rows(13).Cells(10).Value * 1000 Then
                                課税対象額に対する所得税率(iii).Text = 26.546
                            End If
                            If Int(前月の課税対象額(iii).Text) >= .Rows(14).Cells(9).Value * 1000 And _
                                Int(前月の課税対象額(iii).Text) < .Rows(14).Cells(10).Value * 1000 Then
                                課税対象額に対する所得税率(iii).Text = 28.588
                            End If
                            If Int(前月の課税対象額(iii).Text) >= .Rows(15).Cells(9).Value * 1000 And _
                                Int(前月の課税対象額(iii).Text) < .Rows(15).Cells(10).Value * 1000 Then
                                課税対象額に対する所得税率(iii).Text = 30.63
                            End If
                            If Int(前月の課税対象額(iii).Text) >= .Rows(16).Cells(9).Value * 1000 And _
                                Int(前月の課税対象額(iii).Text) < .Rows(16).Cells(10).Value * 1000 Then
                                課税対象額に対する所得税率(iii).Text = 32.672
                            End If
                            If Int(前月の課税対象額(iii).Text) >= .Rows(17).Cells(9).Value * 1000 And _
                            Int(前月の課税対象額(iii).Text) < .Rows(17).Cells(10).Value * 1000 Then
                                課税対象額に対する所得税率(iii).Text = 35.735
                            End If
                            If Int(前月の課税対象額(iii).Text) >= .Rows(18).Cells(9).Value * 1000 And _
                                Int(前月の課税対象額(iii).Text) < .Rows(18).Cells(10).Value * 1000 Then
                                課税対象額に対する所得税率(iii).Text = 38.798
                            End If
                            If Int(前月の課税対象額(iii).Text) >= .Rows(19).Cells(9).Value * 1000 Then
                                課税対象額に対する所得税率(iii).Text = 40.84
                            End If
                        End With
                    End If

                    '給与賞与に対する源泉徴収税額の算出率の表
                    If 扶養家族数(iii).Text = 5 Then
                        ' This is the same lookup for 5 dependants, using columns 11 (lower) and
                        ' 12 (upper).
                        With 賞与計算関連.賞与に対する源泉徴収税額の算出率の表DataGridView
                            ' For 5 dependants the columns are 11 and 12, that is 2 × 5 + 1 and 2
                            ' × 5 + 2.
                            If Int(前月の課税対象額(iii).Text) < .Rows(0).Cells(12).Value * 1000 Then
                                課税対象額に対する所得税率(iii).Text = 0
                            End If
                            If Int(前月の課税対象額(iii).Text) >= .Rows(1).Cells(11).Value * 1000 And _
                                Int(前月の課税対象額(iii).Text) < .Rows(1).Cells(12).Value * 1000 Then
                                課税対象額に対する所得税率(iii).Text = 2.042
                            End If
                            If Int(前月の課税対象額(iii).Text) >= .Rows(2).Cells(11).Value * 1000 And _
                                Int(前月の課税対象額(iii).Text) < .Rows(2).Cells(12).Value * 1000 Then
                                課税対象額に対する所得税率(iii).Text = 4.084
                            End If
                            If Int(前月の課税対象額(iii).Text) >= .Rows(3).Cells(11).Value * 1000 And _
                                Int(前月の課税対象額(iii).Text) < .Rows(3).Cells(12).Value * 1000 Then
                                課税対象額に対する所得税率(iii).Text = 6.126
                            End If
                            If Int(前月の課税対象額(iii).Text) >= .Rows(4).Cells(11).Value * 1000 And _
                                Int(前月の課税対象額(iii).Text) < .Rows(4).Cells(12).Value * 1000 Then
                                課税対象額に対する所得税率(iii).Text = 8.168
                            End If
                            If Int(前月の課税対象額(iii).Text) >= .Rows(5).Cells(11).Value * 1000 And _
                                Int(前月の課税対象額(iii).Text) < .Rows(5).Cells(12).Value * 1000 Then
                                課税対象額に対する所得税率(iii).Text = 10.21
                            End If
                            If Int(前月の課税対象額(iii).Text) >= .Rows(6).Cells(11).Value * 1000 And _
                                Int(前月の課税対象額(iii).Text) < .Rows(6).Cells(12).Value * 1000 Then
                                課税対象額に対する所得税率(iii).Text = 12.252
                            End If
                            If Int(前月の課税対象額(iii).Text) >= .Rows(7).Cells(11).Value * 1000 And _
                                Int(前月の課税対象額(iii).Text) < .Rows(7).Cells(12).Value * 1000 Then
                                課税対象額に対する所得税率(iii).Text = 14.294
                            End If
                            If Int(前月の課税対象額(iii).Text) >= .Rows(8).Cells(11).Value * 1000 And _
                                Int(前月の課税対象額(iii).Text) < .Rows(8).Cells(12).Value * 1000 Then
                                課税対象額に対する所得税率(iii).Text = 16.336
                            End If
                            If Int(前月の課税対象額(iii).Text) >= .Rows(9).Cells(11).Value * 1000 And _
                                Int(前月の課税対象額(iii).Text) < .Rows(9).Cells(12).Value * 1000 Then
                                課税対象額に対する所得税率(iii).Text = 18.378
                            End If
                            If Int(前月の課税対象額(iii).Text) >= .Rows(10).Cells(11).Value * 1000 And _
                                Int(前月の課税対象額(iii).Text) < .Rows(10).Cells(12).Value * 1000 Then
                                課税対象額に対する所得税率(iii).Text = 20.42
                            End If
                            If Int(前月の課税対象額(iii).Text) >= .Rows(11).Cells(11).Value * 1000 And _
                                Int(前月の課税対象額(iii).Text) < .Rows(11).Cells(12).Value * 1000 Then
                                課税対象額に対する所得税率(iii).Text = 22.462
                            End If
                            If Int(前月の課税対象額(iii).Text) >= .Rows(12).Cells(11).Value * 1000 And _
                                Int(前月の課税対象額(iii).Text) < .Rows(12).Cells(12).Value * 1000 Then
                                課税対象額に対する所得税率(iii).Text = 24.504
                            End If
                            If Int(前月の課税対象額(iii).Text) >= .Rows(13).Cells(11).Value * 1000 And _
                                Int(前月の課税対象額(iii).Text) < .Rows(13).Cells(12).Value * 1000 Then
                                課税対象額に対する所得税率(iii).Text = 26.546
                            End If
                            If Int(前月の課税対象額(iii).Text) >= .Rows(14).Cells(11).Value * 1000 And _
                                Int(前月の課税対象額(iii).Text) < .Rows(14).Cells(12).Value * 1000 Then
                                課税対象額に対する所得税率(iii).Text = 28.588
                            End If
                            If Int(前月の課税対象額(iii).Text) >= .Rows(15).Cells(11).Value * 1000 And _
                                Int(前月の課税対象額(iii).Text) < .Rows(15).Cells(12).Value * 1000 Then
                                課税対象額に対する所得税率(iii).Text = 30.63
                            End If
                            If Int(前月の課税対象額(iii).Text) >= .Rows(16).Cells(11).Value * 1000 And _
                                Int(前月の課税対象額(iii).Text) < .Rows(16).Cells(12).Value * 1000 Then
                                課税対象額に対する所得税率(iii).Text = 32.672
                            End If
                            If Int(前月の課税対象額(iii).Text) >= .Rows(17).Cells(11).Value * 1000 And _
                            Int(前月の課税対象額(iii).Text) < .Rows(17).Cells(12).Value * 1000 Then
                                課税対象額に対する所得税率(iii).Text = 35.735
                            End If
                            If Int(前月の課税対象額(iii).Text) >= .Rows(18).Cells(11).Value * 1000 And _
                                Int(前月の課税対象額(iii).Text) < .Rows(18).Cells(12).Value * 1000 Then
                                課税対象額に対する所得税率(iii).Text = 38.798
                            End If
                            ' As in every block, row 19 has only a lower bound. Any amount at or
                            ' above it ends with 40.84, even if an earlier band in this block also
                            ' matched.
                            If Int(前月の課税対象額(iii).Text) >= .Rows(19).Cells(11).Value * 1000 Then
                                課税対象額に対する所得税率(iii).Text = 40.84
                            End If
                        End With
                    End If

                    '給与賞与に対する源泉徴収税額の算出率の表
                    If 扶養家族数(iii).Text = 6 Then
                        ' This is the same lookup for 6 dependants, using columns 13 (lower) and
                        ' 14 (upper).
                        With 賞与計算関連.賞与に対する源泉徴収税額の算出率の表DataGridView
                            ' For 6 dependants the columns are 13 and 14. The zero test on row 0
                            ' runs first, so a later band overrides it only if that band also
                            ' matches the same amount.
                            If Int(前月の課税対象額(iii).Text) < .Rows(0).Cells(14).Value * 1000 Then
                                課税対象額に対する所得税率(iii).Text = 0
                            End If
                            If Int(前月の課税対象額(iii).Text) >= .Rows(1).Cells(13).Value * 1000 And _
                                Int(前月の課税対象額(iii).Text) < .Rows(1).Cells(14).Value * 1000 Then
                                課税対象額に対する所得税率(iii).Text = 2.042
                            End If
                            If Int(前月の課税対象額(iii).Text) >= .Rows(2).Cells(13).Value * 1000 And _
                                Int(前月の課税対象額(iii).Text) < .Rows(2).Cells(14).Value * 1000 Then
                                課税対象額に対する所得税率(iii).Text = 4.084
                            End If
                            If Int(前月の課税対象額(iii).Text) >= .Rows(3).Cells(13).Value * 1000 And _
                                Int(前月の課税対象額(iii).Text) < .Rows(3).Cells(14).Value * 1000 Then
                                課税対象額に対する所得税率(iii).Text = 6.126
                            End If
                            If Int(前月の課税対象額(iii).Text) >= .Rows(4).Cells(13).Value * 1000 And _
                                Int(前月の課税対象額(iii).Text) < .Rows(4).Cells(14).Value * 1000 Then
                                課税対象額に対する所得税率(iii).Text = 8.168
                            End If
                            If Int(前月の課税対象額(iii).Text) >= .Rows(5).Cells(13).Value * 1000 And _
                                Int(前月の課税対象額(iii).Text) < .Rows(5).Cells(14).Value * 1000 Then
                                課税対象額に対する所得税率(iii).Text = 10.21
                            End If
                            If Int(前月の課税対象額(iii).Text) >= .Rows(6).Cells(13).Value * 1000 And _
                                Int(前月の課税対象額(iii).Text) < .Rows(6).Cells(14).Value * 1000 Then
                                課税対象額に対する所得税率(iii).Text = 12.252
                            End If
                            If Int(前月の課税対象額(iii).Text) >= .Rows(7).Cells(13).Value * 1000 And _
                                Int(前月の課税対象額(iii).Text) < .Rows(7).Cells(14).Value * 1000 Then
                                課税対象額に対する所得税率(iii).Text = 14.294
                            End If
                            If Int(前月の課税対象額(iii).Text) >= .Rows(8).Cells(13).Value * 1000 And _
                                Int(前月の課税対象額(iii).Text) < .Rows(8).Cells(14).Value * 1000 Then
                                課税対象額に対する所得税率(iii).Text = 16.336
                            End If
                            If Int(前月の課税対象額(iii).Text) >= .Rows(9).Cells(13).Value * 1000 And _
                                Int(前月の課税対象額(iii).Text) < .Rows(9).Cells(14).Value * 1000 Then
                                課税対象額に対する所得税率(iii).Text = 18.378
                            End If
                            If Int(前月の課税対象額(iii).Text) >= .Rows(10).Cells(13).Value * 1000 And _
                                Int(前月の課税対象額(iii).Text) < .Rows(10).Cells(14).Value * 1000 Then
                                課税対象額に対する所得税率(iii).Text = 20.42
                            End If
                            If Int(前月の課税対象額(iii).Text) >= .Rows(11).Cells(13).Value * 1000 And _
                                Int(前月の課税対象額(iii).Text) < .Rows(11).Cells(14).Value * 1000 Then
                                課税対象額に対する所得税率(iii).Text = 22.462
                            End If
                            If Int(前月の課税対象額(iii).Text) >= .Rows(12).Cells(13).Value * 1000 And _
                                Int(前月の課税対象額(iii).Text) < .Rows(12).Cells(14).Value * 1000 Then
                                課税対象額に対する所得税率(iii).Text = 24.504
                            End If
                            If Int(前月の課税対象額(iii).Text) >= .Rows(13).Cells(13).Value * 1000 And _
                                Int(前月の課税対象額(iii).Text) < .Rows(13).Cells(14).Value * 1000 Then
                                課税対象額に対する所得税率(iii).Text = 26.546
                            End If
                            If Int(前月の課税対象額(iii).Text) >= .Rows(14).Cells(13).Value * 1000 And _
                                Int(前月の課税対象額(iii).Text) < .Rows(14).Cells(14).Value * 1000 Then
                                課税対象額に対する所得税率(iii).Text = 28.588
                            End If
                            If Int(前月の課税対象額(iii).Text) >= .Rows(15).Cells(13).Value * 1000 And _
                                Int(前月の課税対象額(iii).Text) < .Rows(15).Cells(14).Value * 1000 Then
                                課税対象額に対する所得税率(iii).Text = 30.63
                            End If
                            If Int(前月の課税対象額(iii).Text) >= .Rows(16).Cells(13).Value * 1000 And _
                                Int(前月の課税対象額(iii).Text) < .Rows(16).Cells(14).Value * 1000 Then
                                課税対象額に対する所得税率(iii).Text = 32.672
                            End If
                            If Int(前月の課税対象額(iii).Text) >= .Rows(17).Cells(13).Value * 1000 And _
                            Int(前月の課税対象額(iii).Text) < .Rows(17).Cells(14).Value * 1000 Then
                                課税対象額に対する所得税率(iii).Text = 35.735
                            End If
                            If Int(前月の課税対象額(iii).Text) >= .Rows(18).Cells(13).Value * 1000 And _
                                Int(前月の課税対象額(iii).Text) < .Rows(18).Cells(14).Value * 1000 Then
                                課税対象額に対する所得税率(iii).Text = 38.798
                            End If
                            ' With 6 dependants, an amount at or above row 19's lower bound in
                            ' column 13 gets the top rate of 40.84.
                            If Int(前月の課税対象額(iii).Text) >= .Rows(19).Cells(13).Value * 1000 Then
                                課税対象額に対する所得税率(iii).Text = 40.84
                            End If
                        End With
                    End If

                    '給与賞与に対する源泉徴収税額の算出率の表
                    If 扶養家族数(iii).Text = 7 Then
                        ' This is the lookup for 7 dependants, using columns 15 (lower) and 16
                        ' (upper). Dependant counts other than 0 to 7 match none of these blocks,
                        ' so their rate box keeps whatever it already held.
                        With 賞与計算関連.賞与に対する源泉徴収税額の算出率の表DataGridView
                            ' The grid must hold rows 0 to 19 and, for this block, cells up to
                            ' index 16. A missing row or cell raises an exception during the pass,
                            ' leaving earlier screen rows filled and later ones untouched.
                            If Int(前月の課税対象額(iii).Text) < .Rows(0).Cells(16).Value * 1000 Then
                                課税対象額に対する所得税率(iii).Text = 0
                            End If
                            If Int(前月の課税対象額(iii).Text) >= .Rows(1).Cells(15).Value * 1000 And _
                                Int(前月の課税対象額(iii).Text) < .Rows(1).Cells(16).Value * 1000 Then
                                課税対象額に対する所得税率(iii).Text = 2.042
                            End If
                            If Int(前月の課税対象額(iii).Text) >= .Rows(2).Cells(15).Value * 1000 And _
                                Int(前月の課税対象額(iii).Text) < .Rows(2).Cells(16).Value * 1000 Then
                                課税対象額に対する所得税率(iii).Text = 4.084
                            End If
                            If Int(前月の課税対象額(iii).Text) >= .Rows(3).Cells(15).Value * 1000 And _
                                Int(前月の課税対象額(iii).Text) < .Rows(3).Cells(16).Value * 1000 Then
                                課税対象額に対する所得税率(iii).Text = 6.126
                            End If
                            If Int(前月の課税対象額(iii).Text) >= .Rows(4).Cells(15).Value * 1000 And _
                                Int(前月の課税対象額(iii).Text) < .Rows(4).Cells(16).Value * 1000 Then
                                課税対象額に対する所得税率(iii).Text = 8.168
                            End If
                            If Int(前月の課税対象額(iii).Text) >= .Rows(5).Cells(15).Value * 1000 And _
                                Int(前月の課税対象額(iii).Text) < .Rows(5).Cells(16).Value * 1000 Then
                                課税対象額に対する所得税率(iii).Text = 10.21
                            End If
                            If Int(前月の課税対象額(iii).Text) >= .Rows(6).Cells(15).Value * 1000 And _
                                Int(前月の課税対象額(iii).Text) < .Rows(6).Cells(16).Value * 1000 Then
                                課税対象額に対する所得税率(iii).Text = 12.252
                            End If
                            If Int(前月の課税対象額(iii).Text) >= .Rows(7).Cells(15).Value * 1000 And _
                                Int(前月の課税対象額(iii).Text) < .Rows(7).Cells(16).Value * 1000 Then
                                課税対象額に対する所得税率(iii).Text = 14.294
                            End If
                            If Int(前月の課税対象額(iii).Text) >= .Rows(8).Cells(15).Value * 1000 And _
                                Int(前月の課税対象額(iii).Text) < .Rows(8).Cells(16).Value * 1000 Then
                                課税対象額に対する所得税率(iii).Text = 16.336
                            End If
                            If Int(前月の課税対象額(iii).Text) >= .Rows(9).Cells(15).Value * 1000 And _
                                Int(前月の課税対象額(iii).Text) < .Rows(9).Cells(16).Value * 1000 Then
                                課税対象額に対する所得税率(iii).Text = 18.378
                            End If
                            If Int(前月の課税対象額(iii).Text) >= .Rows(10).Cells(15).Value * 1000 And _
                                Int(前月の課税対象額(iii).Text) < .Rows(10).Cells(16).Value * 1000 Then
                                課税対象額に対する所得税率(iii).Text = 20.42
                            End If
                            If Int(前月の課税対象額(iii).Text) >= .Rows(11).Cells(15).Value * 1000 And _
                                Int(前月の課税対象額(iii).Text) < .Rows(11).Cells(16).Value * 1000 Then
                                課税対象額に対する所得税率(iii).Text = 22.462
                            End If
                            If Int(前月の課税対象額(iii).Text) >= .Rows(12).Cells(15).Value * 1000 And _
                                Int(前月の課税対象額(iii).Text) < .Rows(12).Cells(16).Value * 1000 Then
                                課税対象額に対する所得税率(iii).Text = 24.504
                            End If
                            If Int(前月の課税対象額(iii).Text) >= .Rows(13).Cells(15).Value * 1000 And _
                                Int(前月の課税対象額(iii).Text) < .Rows(13).Cells(16).Value * 1000 Then
                                課税対象額に対する所得税率(iii).Text = 26.546
                            End If
                            If Int(前月の課税対象額(iii).Text) >= .Rows(14).Cells(15).Value * 1000 And _
                                Int(前月の課税対象額(iii).Text) < .Rows(14).Cells(16).Value * 1000 Then
                                課税対象額に対する所得税率(iii).Text = 28.588
                            End If
                            If Int(前月の課税対象額(iii).Text) >= .Rows(15).Cells(15).Value * 1000 And _
                                Int(前月の課税対象額(iii).Text) < .Rows(15).Cells(16).Value * 1000 Then
                                課税対象額に対する所得税率(iii).Text = 30.63
                            End If
                            If Int(前月の課税対象額(iii).Text) >= .Rows(16).Cells(15).Value * 1000 And _
                                Int(前月の課税対象額(iii).Text) < .Rows(16).Cells(16).Value * 1000 Then
                                課税対象額に対する所得税率(iii).Text = 32.672
                            End If
                            If Int(前月の課税対象額(iii).Text) >= .Rows(17).Cells(15).Value * 1000 And _
                            Int(前月の課税対象額(iii).Text) < .Rows(17).Cells(16).Value * 1000 Then
                                課税対象額に対する所得税率(iii).Text = 35.735
                            End If
                            If Int(前月の課税対象額(iii).Text) >= .Rows(18).Cells(15).Value * 1000 And _
                                Int(前月の課税対象額(iii).Text) < .Rows(18).Cells(16).Value * 1000 Then
                                課税対象額に対する所得税率(iii).Text = 38.798
                            End If
                            ' This is the last band test in the method. After it, the rate box
                            ' holds the rate for this row, or its earlier text if no block or band
                            ' matched.
                            If Int(前月の課税対象額(iii).Text) >= .Rows(19).Cells(15).Value * 1000 Then
                                課税対象額に対する所得税率(iii).Text = 40.84
                            End If
                        End With
                    End If


                    賞与及び諸手当の合計(iii).Text = 賞与額(iii).Text
                    総支給額(iii).Text = Val(賞与及び諸手当の合計(iii).Text) + Val(その他の非課税分(iii).Text)


                    '厚生年金保険料
                    Dim objAdapter_R3 As System.Data.OleDb.OleDbDataAdapter
                    ' The pension rate is read from the first row of 給与賞与年調関連, so it is the same
                    ' for every person. The table needs at least one row.
                    objAdapter_R3 = New System.Data.OleDb.OleDbDataAdapter( _
                                      "SELECT 厚生年金保険料率 " & _
                                      "FROM 給与賞与年調関連", clsDBase_1)

                    ' The rate query is rebuilt and filled again on every pass, like the 給与
                    ' lookups, although it returns the same first row each time.
                    Dim DbSet_R3 As System.Data.DataTable
                    ' Here is a full trace for one row. Assume the screen holds a 300,000 bonus, 0
                    ' non-taxable, 15,000 health and 0 nursing care, with a pension rate of 18.3,
                    ' employment insurance ticked and a lookup rate of 4.084. Pension is 27,450,
                    ' employment insurance 1,800, the social insurance total 44,250, the tax base
                    ' 255,750, tax 10,444.83, total deductions 54,694.83 and net pay 245,305.17.
                    DbSet_R3 = New System.Data.DataTable
                    ' Pension is the bonus times the rate, divided by 100 and then by 2. Int drops
                    ' any fraction of a yen. For example, a 300,000 bonus at a rate of 18.3 gives
                    ' 300,000 × 18.3 / 100 / 2 = 27,450.
                    objAdapter_R3.Fill(DbSet_R3)
                    厚生年金保険料(iii).Text = Int(Val(賞与額(iii).Text) / 1000 * 1000 * Val(DbSet_R3(0)("厚生年金保険料率").ToString) / 100 / 2)

                    '雇用保険料を計算
                    If 雇用保険加入(iii).Checked = True Then
                        雇用保険料(iii).Text = Val(総支給額(iii).Text) * 6 / 1000
                    Else
                        雇用保険料(iii).Text = 0
                    End If

                    社会保険料調整額(iii).Text = 0

                    社会保険料控除額の合計(iii).Text = Val(健康保険料(iii).Text) + Val(介護保険料(iii).Text) + Val(厚生年金保険料(iii).Text) + Val(雇用保険料(iii).Text)

                    課税対象額(iii).Text = Val(賞与及び諸手当の合計(iii).Text) - Val(社会保険料控除額の合計(iii).Text)

                    ' The tax base is the bonus total minus the sum of the health, nursing,
                    ' pension and employment insurance boxes. Health and nursing are not computed
                    ' in this method; their existing text is summed through Val, so a blank box
                    ' counts as 0. Employment insurance is 6/1000 of total pay for members and 0
                    ' otherwise, with no rounding: 305,555 gives 1,833.33. The withholding tax is
                    ' also not rounded: 272,000 at 4.084 gives 11,108.48. その他の非課税分 raises total
                    ' pay but not the tax base.
                    If Not IsDBNull(課税対象額に対する所得税率(iii).Text) Then
                        源泉所得税(iii).Text = Val(課税対象額(iii).Text) * Val(課税対象額に対する所得税率(iii).Text) / 100
                    End If

                    住民税(iii).Text = 0
                    税金等控除額の合計(iii).Text = Val(源泉所得税(iii).Text) + Val(住民税(iii).Text)
                    総控除額(iii).Text = Val(社会保険料控除額の合計(iii).Text) + Val(税金等控除額の合計(iii).Text)
                    税還付(iii).Text = 0
                    年末調整不足額(iii).Text = 0
                    差引支給額(iii).Text = Val(総支給額(iii).Text) - Val(総控除額(iii).Text)

                Next iii
            End If
        Else
            ' This message appears for 30 or fewer people, and also when no one is registered.
            MsgBox("31～40の範囲に該当する人はいません。", MsgBoxStyle.OkOnly, "該当者")

        End If

    End Sub

End Class
