' Fills the monthly pay list form with pay rows 50 to 59 of the chosen month, taken in WoID order,
' across the form's ten numbered rows of text boxes. 表示6 first loads the month's pay rows and the
' person list, and gathers each column of boxes into a ten-slot array. Then, only when
' RadioButton6 is checked, it copies the stored amounts and works out insurance, tax and net pay
' from the 基本データ row and the rate and amount tables. After that it calls 合計 and rewrites every
' number with thousands separators. The text boxes are the only working state: later steps read
' back with Val what earlier steps wrote, so the steps must keep this order and the comma
' formatting must come last.
Partial Module 月別給与一覧表表示
    ''' <summary>
    ''' Reads 登録.cbo実施年月, 登録.txt実施者整理番号 and 月別給与一覧表.cbo実施月, writes only into 月別給与一覧表's boxes and
    ''' returns nothing. Every adapter shares the one connection, and Fill opens and closes it as
    ''' needed, so there is no explicit Open or Close.
    ''' </summary>
    Sub 表示6()
        '接続情報の設定
        Dim cn As New System.Data.OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")

        '表示データの設定
        'データアダプタを生成する
        Dim da給与 As New System.Data.OleDb.OleDbDataAdapter("SELECT 給与.* FROM 給与 WHERE 給与.実施年月 =? ORDER BY 給与.WoID;", cn)
        ' OLE DB binds the single ? placeholder by position, so the parameter name is only a
        ' label. The key is the first three characters of the year-month combo on 登録, a period,
        ' then the month combo text. It must equal the stored 実施年月 exactly; otherwise dt給与 stays
        ' empty and the row loops below never run.
        da給与.SelectCommand.Parameters.AddWithValue("@実施年月", Left(登録.cbo実施年月.Text, 3) & "." & 月別給与一覧表.cbo実施月.Text)
        'データテーブルを生成する
        Dim dt給与 As New DataTable
        'データアダプタの内容をデータテーブルにFillする
        da給与.Fill(dt給与)

        'データアダプタを生成する
        Dim daサービス実施者 As New System.Data.OleDb.OleDbDataAdapter("SELECT * FROM サービス実施者 ORDER BY 整理番号;", cn)
        'データテーブルを生成する
        Dim dtサービス実施者 As New DataTable
        'データアダプタの内容をデータテーブルにFillする
        daサービス実施者.Fill(dtサービス実施者)

        ' Each array gathers one column of the form so the loops can reach a box by index: slot k
        ' is form row k+1 and shows pay row 50+k, e.g. pay row 53 goes to slot 3, txt氏名4. The name
        ' is taken from dtサービス実施者 at the same row position, not by matching WoID, so the two
        ' tables must line up row for row and the person table needs a row at every index the loop
        ' reaches.
        Dim 配列氏名(9) As TextBox
        配列氏名(0) = 月別給与一覧表.txt氏名1
        配列氏名(1) = 月別給与一覧表.txt氏名2
        配列氏名(2) = 月別給与一覧表.txt氏名3
        配列氏名(3) = 月別給与一覧表.txt氏名4
        配列氏名(4) = 月別給与一覧表.txt氏名5
        配列氏名(5) = 月別給与一覧表.txt氏名6
        配列氏名(6) = 月別給与一覧表.txt氏名7
        配列氏名(7) = 月別給与一覧表.txt氏名8
        配列氏名(8) = 月別給与一覧表.txt氏名9
        配列氏名(9) = 月別給与一覧表.txt氏名10
        ' The day counts are copied as stored text, so an empty database value leaves an empty
        ' box.
        Dim 配列就業日数(9) As TextBox
        配列就業日数(0) = 月別給与一覧表.txt就業1
        配列就業日数(1) = 月別給与一覧表.txt就業2
        配列就業日数(2) = 月別給与一覧表.txt就業3
        配列就業日数(3) = 月別給与一覧表.txt就業4
        配列就業日数(4) = 月別給与一覧表.txt就業5
        配列就業日数(5) = 月別給与一覧表.txt就業6
        配列就業日数(6) = 月別給与一覧表.txt就業7
        配列就業日数(7) = 月別給与一覧表.txt就業8
        配列就業日数(8) = 月別給与一覧表.txt就業9
        配列就業日数(9) = 月別給与一覧表.txt就業10
        ' The stored 出勤日数, which these boxes show, is also the multiplier when the base pay is a
        ' daily rate.
        Dim 配列出勤日数(9) As TextBox
        配列出勤日数(0) = 月別給与一覧表.txt出勤1
        配列出勤日数(1) = 月別給与一覧表.txt出勤2
        配列出勤日数(2) = 月別給与一覧表.txt出勤3
        配列出勤日数(3) = 月別給与一覧表.txt出勤4
        配列出勤日数(4) = 月別給与一覧表.txt出勤5
        配列出勤日数(5) = 月別給与一覧表.txt出勤6
        配列出勤日数(6) = 月別給与一覧表.txt出勤7
        配列出勤日数(7) = 月別給与一覧表.txt出勤8
        配列出勤日数(8) = 月別給与一覧表.txt出勤9
        配列出勤日数(9) = 月別給与一覧表.txt出勤10
        ' 有給休暇日数 and 特別日数 are only shown; no amount in this procedure is computed from them.
        Dim 配列有給休暇日数(9) As TextBox
        配列有給休暇日数(0) = 月別給与一覧表.txt有給休暇1
        配列有給休暇日数(1) = 月別給与一覧表.txt有給休暇2
        配列有給休暇日数(2) = 月別給与一覧表.txt有給休暇3
        配列有給休暇日数(3) = 月別給与一覧表.txt有給休暇4
        配列有給休暇日数(4) = 月別給与一覧表.txt有給休暇5
        配列有給休暇日数(5) = 月別給与一覧表.txt有給休暇6
        配列有給休暇日数(6) = 月別給与一覧表.txt有給休暇7
        配列有給休暇日数(7) = 月別給与一覧表.txt有給休暇8
        配列有給休暇日数(8) = 月別給与一覧表.txt有給休暇9
        配列有給休暇日数(9) = 月別給与一覧表.txt有給休暇10
        Dim 配列特別日数(9) As TextBox
        配列特別日数(0) = 月別給与一覧表.txt特別1
        配列特別日数(1) = 月別給与一覧表.txt特別2
        配列特別日数(2) = 月別給与一覧表.txt特別3
        配列特別日数(3) = 月別給与一覧表.txt特別4
        配列特別日数(4) = 月別給与一覧表.txt特別5
        配列特別日数(5) = 月別給与一覧表.txt特別6
        配列特別日数(6) = 月別給与一覧表.txt特別7
        配列特別日数(7) = 月別給与一覧表.txt特別8
        配列特別日数(8) = 月別給与一覧表.txt特別9
        配列特別日数(9) = 月別給与一覧表.txt特別10
        ' 欠勤日数 and 遅刻日数 are display-only as well; no deduction is derived from them here.
        Dim 配列欠勤日数(9) As TextBox
        配列欠勤日数(0) = 月別給与一覧表.txt欠勤1
        配列欠勤日数(1) = 月別給与一覧表.txt欠勤2
        配列欠勤日数(2) = 月別給与一覧表.txt欠勤3
        配列欠勤日数(3) = 月別給与一覧表.txt欠勤4
        配列欠勤日数(4) = 月別給与一覧表.txt欠勤5
        配列欠勤日数(5) = 月別給与一覧表.txt欠勤6
        配列欠勤日数(6) = 月別給与一覧表.txt欠勤7
        配列欠勤日数(7) = 月別給与一覧表.txt欠勤8
        配列欠勤日数(8) = 月別給与一覧表.txt欠勤9
        配列欠勤日数(9) = 月別給与一覧表.txt欠勤10
        Dim 配列遅刻日数(9) As TextBox
        配列遅刻日数(0) = 月別給与一覧表.txt遅刻1
        配列遅刻日数(1) = 月別給与一覧表.txt遅刻2
        配列遅刻日数(2) = 月別給与一覧表.txt遅刻3
        配列遅刻日数(3) = 月別給与一覧表.txt遅刻4
        配列遅刻日数(4) = 月別給与一覧表.txt遅刻5
        配列遅刻日数(5) = 月別給与一覧表.txt遅刻6
        配列遅刻日数(6) = 月別給与一覧表.txt遅刻7
        配列遅刻日数(7) = 月別給与一覧表.txt遅刻8
        配列遅刻日数(8) = 月別給与一覧表.txt遅刻9
        配列遅刻日数(9) = 月別給与一覧表.txt遅刻10
        ' 出勤時間 goes through Val before display, so a null or empty value shows 0 rather than a
        ' blank. The stored hours, not this box, drive the hourly base pay.
        Dim 配列出勤時間(9) As TextBox
        配列出勤時間(0) = 月別給与一覧表.txt出勤時間1
        配列出勤時間(1) = 月別給与一覧表.txt出勤時間2
        配列出勤時間(2) = 月別給与一覧表.txt出勤時間3
        配列出勤時間(3) = 月別給与一覧表.txt出勤時間4
        配列出勤時間(4) = 月別給与一覧表.txt出勤時間5
        配列出勤時間(5) = 月別給与一覧表.txt出勤時間6
        配列出勤時間(6) = 月別給与一覧表.txt出勤時間7
        配列出勤時間(7) = 月別給与一覧表.txt出勤時間8
        配列出勤時間(8) = 月別給与一覧表.txt出勤時間9
        配列出勤時間(9) = 月別給与一覧表.txt出勤時間10
        ' The 残業, 深夜 and 休日 hour boxes are read back with Val to work out 時間外手当, so the loop must
        ' fill them before that line.
        Dim 配列残業時間(9) As TextBox
        配列残業時間(0) = 月別給与一覧表.txt残業1
        配列残業時間(1) = 月別給与一覧表.txt残業2
        配列残業時間(2) = 月別給与一覧表.txt残業3
        配列残業時間(3) = 月別給与一覧表.txt残業4
        配列残業時間(4) = 月別給与一覧表.txt残業5
        配列残業時間(5) = 月別給与一覧表.txt残業6
        配列残業時間(6) = 月別給与一覧表.txt残業7
        配列残業時間(7) = 月別給与一覧表.txt残業8
        配列残業時間(8) = 月別給与一覧表.txt残業9
        配列残業時間(9) = 月別給与一覧表.txt残業10
        ' Filled from the 深夜残業時間 column, which has a name that differs from the box.
        Dim 配列深夜時間(9) As TextBox
        配列深夜時間(0) = 月別給与一覧表.txt深夜1
        配列深夜時間(1) = 月別給与一覧表.txt深夜2
        配列深夜時間(2) = 月別給与一覧表.txt深夜3
        配列深夜時間(3) = 月別給与一覧表.txt深夜4
        配列深夜時間(4) = 月別給与一覧表.txt深夜5
        配列深夜時間(5) = 月別給与一覧表.txt深夜6
        配列深夜時間(6) = 月別給与一覧表.txt深夜7
        配列深夜時間(7) = 月別給与一覧表.txt深夜8
        配列深夜時間(8) = 月別給与一覧表.txt深夜9
        配列深夜時間(9) = 月別給与一覧表.txt深夜10
        ' Filled from the 休日出勤時間 column and multiplied by 休日残業単価 for the holiday part of 時間外手当.
        Dim 配列休日時間(9) As TextBox
        配列休日時間(0) = 月別給与一覧表.txt休日1
        配列休日時間(1) = 月別給与一覧表.txt休日2
        配列休日時間(2) = 月別給与一覧表.txt休日3
        配列休日時間(3) = 月別給与一覧表.txt休日4
        配列休日時間(4) = 月別給与一覧表.txt休日5
        配列休日時間(5) = 月別給与一覧表.txt休日6
        配列休日時間(6) = 月別給与一覧表.txt休日7
        配列休日時間(7) = 月別給与一覧表.txt休日8
        配列休日時間(8) = 月別給与一覧表.txt休日9
        配列休日時間(9) = 月別給与一覧表.txt休日10
        ' 配列基本給 ends up with the last of up to three candidates set in the loop: a fixed 基本給,
        ' hours times 時給, or days times 日給. If all three are zero, the box keeps whatever text it
        ' already had.
        Dim 配列基本給(9) As TextBox
        配列基本給(0) = 月別給与一覧表.txt基本給1
        配列基本給(1) = 月別給与一覧表.txt基本給2
        配列基本給(2) = 月別給与一覧表.txt基本給3
        配列基本給(3) = 月別給与一覧表.txt基本給4
        配列基本給(4) = 月別給与一覧表.txt基本給5
        配列基本給(5) = 月別給与一覧表.txt基本給6
        配列基本給(6) = 月別給与一覧表.txt基本給7
        配列基本給(7) = 月別給与一覧表.txt基本給8
        配列基本給(8) = 月別給与一覧表.txt基本給9
        配列基本給(9) = 月別給与一覧表.txt基本給10
        ' 時間外手当 sums unit price times hours for overtime, late-night and holiday work, then
        ' truncates to whole yen. Example: 1,250 × 10 + 1,500 × 2.5 + 1,350 × 0 = 16,250.
        Dim 配列時間外手当(9) As TextBox
        配列時間外手当(0) = 月別給与一覧表.txt時間外手当1
        配列時間外手当(1) = 月別給与一覧表.txt時間外手当2
        配列時間外手当(2) = 月別給与一覧表.txt時間外手当3
        配列時間外手当(3) = 月別給与一覧表.txt時間外手当4
        配列時間外手当(4) = 月別給与一覧表.txt時間外手当5
        配列時間外手当(5) = 月別給与一覧表.txt時間外手当6
        配列時間外手当(6) = 月別給与一覧表.txt時間外手当7
        配列時間外手当(7) = 月別給与一覧表.txt時間外手当8
        配列時間外手当(8) = 月別給与一覧表.txt時間外手当9
        配列時間外手当(9) = 月別給与一覧表.txt時間外手当10
        ' 賞与 is added into the taxable total but is not part of the final comma formatting, so it
        ' shows exactly as stored.
        Dim 配列賞与(9) As TextBox
        配列賞与(0) = 月別給与一覧表.txt賞与1
        配列賞与(1) = 月別給与一覧表.txt賞与2
        配列賞与(2) = 月別給与一覧表.txt賞与3
        配列賞与(3) = 月別給与一覧表.txt賞与4
        配列賞与(4) = 月別給与一覧表.txt賞与5
        配列賞与(5) = 月別給与一覧表.txt賞与6
        配列賞与(6) = 月別給与一覧表.txt賞与7
        配列賞与(7) = 月別給与一覧表.txt賞与8
        配列賞与(8) = 月別給与一覧表.txt賞与9
        配列賞与(9) = 月別給与一覧表.txt賞与10
        ' The allowances are copied as stored text and summed into 基本給及び諸手当の合計.
        Dim 配列家族手当(9) As TextBox
        配列家族手当(0) = 月別給与一覧表.txt家族手当1
        配列家族手当(1) = 月別給与一覧表.txt家族手当2
        配列家族手当(2) = 月別給与一覧表.txt家族手当3
        配列家族手当(3) = 月別給与一覧表.txt家族手当4
        配列家族手当(4) = 月別給与一覧表.txt家族手当5
        配列家族手当(5) = 月別給与一覧表.txt家族手当6
        配列家族手当(6) = 月別給与一覧表.txt家族手当7
        配列家族手当(7) = 月別給与一覧表.txt家族手当8
        配列家族手当(8) = 月別給与一覧表.txt家族手当9
        配列家族手当(9) = 月別給与一覧表.txt家族手当10
        ' In the second loop 業務手当 goes through Int rather than Val, so the box must hold numeric
        ' text by then.
        Dim 配列業務手当(9) As TextBox
        配列業務手当(0) = 月別給与一覧表.txt業務手当1
        配列業務手当(1) = 月別給与一覧表.txt業務手当2
        配列業務手当(2) = 月別給与一覧表.txt業務手当3
        配列業務手当(3) = 月別給与一覧表.txt業務手当4
        配列業務手当(4) = 月別給与一覧表.txt業務手当5
        配列業務手当(5) = 月別給与一覧表.txt業務手当6
        配列業務手当(6) = 月別給与一覧表.txt業務手当7
        配列業務手当(7) = 月別給与一覧表.txt業務手当8
        配列業務手当(8) = 月別給与一覧表.txt業務手当9
        配列業務手当(9) = 月別給与一覧表.txt業務手当10
        Dim 配列皆勤手当(9) As TextBox
        配列皆勤手当(0) = 月別給与一覧表.txt皆勤手当1
        配列皆勤手当(1) = 月別給与一覧表.txt皆勤手当2
        配列皆勤手当(2) = 月別給与一覧表.txt皆勤手当3
        配列皆勤手当(3) = 月別給与一覧表.txt皆勤手当4
        配列皆勤手当(4) = 月別給与一覧表.txt皆勤手当5
        配列皆勤手当(5) = 月別給与一覧表.txt皆勤手当6
        配列皆勤手当(6) = 月別給与一覧表.txt皆勤手当7
        配列皆勤手当(7) = 月別給与一覧表.txt皆勤手当8
        配列皆勤手当(8) = 月別給与一覧表.txt皆勤手当9
        配列皆勤手当(9) = 月別給与一覧表.txt皆勤手当10
        Dim 配列役職手当(9) As TextBox
        配列役職手当(0) = 月別給与一覧表.txt役職手当1
        配列役職手当(1) = 月別給与一覧表.txt役職手当2
        配列役職手当(2) = 月別給与一覧表.txt役職手当3
        配列役職手当(3) = 月別給与一覧表.txt役職手当4
        配列役職手当(4) = 月別給与一覧表.txt役職手当5
        配列役職手当(5) = 月別給与一覧表.txt役職手当6
        配列役職手当(6) = 月別給与一覧表.txt役職手当7
        配列役職手当(7) = 月別給与一覧表.txt役職手当8
        配列役職手当(8) = 月別給与一覧表.txt役職手当9
        配列役職手当(9) = 月別給与一覧表.txt役職手当10
        ' 課税分交通費 counts toward the taxable total, while 非課税分交通費 does not.
        Dim 配列課税分交通費(9) As TextBox
        配列課税分交通費(0) = 月別給与一覧表.txt課税分交通費1
        配列課税分交通費(1) = 月別給与一覧表.txt課税分交通費2
        配列課税分交通費(2) = 月別給与一覧表.txt課税分交通費3
        配列課税分交通費(3) = 月別給与一覧表.txt課税分交通費4
        配列課税分交通費(4) = 月別給与一覧表.txt課税分交通費5
        配列課税分交通費(5) = 月別給与一覧表.txt課税分交通費6
        配列課税分交通費(6) = 月別給与一覧表.txt課税分交通費7
        配列課税分交通費(7) = 月別給与一覧表.txt課税分交通費8
        配列課税分交通費(8) = 月別給与一覧表.txt課税分交通費9
        配列課税分交通費(9) = 月別給与一覧表.txt課税分交通費10
        ' 基本給及び諸手当の合計 is written in both loops. The second loop's value is the one shown and the
        ' one used for employment insurance, taxable amount and gross pay.
        Dim 配列基本給及び諸手当の合計(9) As TextBox
        配列基本給及び諸手当の合計(0) = 月別給与一覧表.txt基本給及び諸手当の合計1
        配列基本給及び諸手当の合計(1) = 月別給与一覧表.txt基本給及び諸手当の合計2
        配列基本給及び諸手当の合計(2) = 月別給与一覧表.txt基本給及び諸手当の合計3
        配列基本給及び諸手当の合計(3) = 月別給与一覧表.txt基本給及び諸手当の合計4
        配列基本給及び諸手当の合計(4) = 月別給与一覧表.txt基本給及び諸手当の合計5
        配列基本給及び諸手当の合計(5) = 月別給与一覧表.txt基本給及び諸手当の合計6
        配列基本給及び諸手当の合計(6) = 月別給与一覧表.txt基本給及び諸手当の合計7
        配列基本給及び諸手当の合計(7) = 月別給与一覧表.txt基本給及び諸手当の合計8
        配列基本給及び諸手当の合計(8) = 月別給与一覧表.txt基本給及び諸手当の合計9
        配列基本給及び諸手当の合計(9) = 月別給与一覧表.txt基本給及び諸手当の合計10
        ' 非課税分交通費 is rounded down to a multiple of 10, e.g. 12,345 becomes 12,340. Together with
        ' その他の非課税分 it makes 非課税分賃金の合計.
        Dim 配列非課税分交通費(9) As TextBox
        配列非課税分交通費(0) = 月別給与一覧表.txt非課税分交通費1
        配列非課税分交通費(1) = 月別給与一覧表.txt非課税分交通費2
        配列非課税分交通費(2) = 月別給与一覧表.txt非課税分交通費3
        配列非課税分交通費(3) = 月別給与一覧表.txt非課税分交通費4
        配列非課税分交通費(4) = 月別給与一覧表.txt非課税分交通費5
        配列非課税分交通費(5) = 月別給与一覧表.txt非課税分交通費6
        配列非課税分交通費(6) = 月別給与一覧表.txt非課税分交通費7
        配列非課税分交通費(7) = 月別給与一覧表.txt非課税分交通費8
        配列非課税分交通費(8) = 月別給与一覧表.txt非課税分交通費9
        配列非課税分交通費(9) = 月別給与一覧表.txt非課税分交通費10
        Dim 配列その他の非課税分(9) As TextBox
        配列その他の非課税分(0) = 月別給与一覧表.txtその他の非課税分1
        配列その他の非課税分(1) = 月別給与一覧表.txtその他の非課税分2
        配列その他の非課税分(2) = 月別給与一覧表.txtその他の非課税分3
        配列その他の非課税分(3) = 月別給与一覧表.txtその他の非課税分4
        配列その他の非課税分(4) = 月別給与一覧表.txtその他の非課税分5
        配列その他の非課税分(5) = 月別給与一覧表.txtその他の非課税分6
        配列その他の非課税分(6) = 月別給与一覧表.txtその他の非課税分7
        配列その他の非課税分(7) = 月別給与一覧表.txtその他の非課税分8
        配列その他の非課税分(8) = 月別給与一覧表.txtその他の非課税分9
        配列その他の非課税分(9) = 月別給与一覧表.txtその他の非課税分10
        ' 非課税分賃金の合計 is added to 総支給額 but never reaches 課税対象額, so it is paid without being taxed
        ' here.
        Dim 配列非課税分賃金の合計(9) As TextBox
        配列非課税分賃金の合計(0) = 月別給与一覧表.txt非課税分賃金の合計1
        配列非課税分賃金の合計(1) = 月別給与一覧表.txt非課税分賃金の合計2
        配列非課税分賃金の合計(2) = 月別給与一覧表.txt非課税分賃金の合計3
        配列非課税分賃金の合計(3) = 月別給与一覧表.txt非課税分賃金の合計4
        配列非課税分賃金の合計(4) = 月別給与一覧表.txt非課税分賃金の合計5
        配列非課税分賃金の合計(5) = 月別給与一覧表.txt非課税分賃金の合計6
        配列非課税分賃金の合計(6) = 月別給与一覧表.txt非課税分賃金の合計7
        配列非課税分賃金の合計(7) = 月別給与一覧表.txt非課税分賃金の合計8
        配列非課税分賃金の合計(8) = 月別給与一覧表.txt非課税分賃金の合計9
        配列非課税分賃金の合計(9) = 月別給与一覧表.txt非課税分賃金の合計10
        ' 健康保険料 comes from the amount-table row whose 標準報酬月額 equals the person's health standard
        ' monthly amount, using the column for those outside care insurance Class 2. The care
        ' share is added separately through 配列介護保険料.
        Dim 配列健康保険料(9) As TextBox
        配列健康保険料(0) = 月別給与一覧表.txt健康保険料1
        配列健康保険料(1) = 月別給与一覧表.txt健康保険料2
        配列健康保険料(2) = 月別給与一覧表.txt健康保険料3
        配列健康保険料(3) = 月別給与一覧表.txt健康保険料4
        配列健康保険料(4) = 月別給与一覧表.txt健康保険料5
        配列健康保険料(5) = 月別給与一覧表.txt健康保険料6
        配列健康保険料(6) = 月別給与一覧表.txt健康保険料7
        配列健康保険料(7) = 月別給与一覧表.txt健康保険料8
        配列健康保険料(8) = 月別給与一覧表.txt健康保険料9
        配列健康保険料(9) = 月別給与一覧表.txt健康保険料10
        ' Care insurance is 10/1000 of the health insurance standard monthly amount and is not
        ' rounded here. Example: 284,000 gives 2,840. A row whose 介護保険40歳以上65歳未満に該当 is
        ' not set pays none, as on page 1.
        Dim 配列介護保険料(9) As TextBox
        配列介護保険料(0) = 月別給与一覧表.txt介護保険料1
        配列介護保険料(1) = 月別給与一覧表.txt介護保険料2
        配列介護保険料(2) = 月別給与一覧表.txt介護保険料3
        配列介護保険料(3) = 月別給与一覧表.txt介護保険料4
        配列介護保険料(4) = 月別給与一覧表.txt介護保険料5
        配列介護保険料(5) = 月別給与一覧表.txt介護保険料6
        配列介護保険料(6) = 月別給与一覧表.txt介護保険料7
        配列介護保険料(7) = 月別給与一覧表.txt介護保険料8
        配列介護保険料(8) = 月別給与一覧表.txt介護保険料9
        配列介護保険料(9) = 月別給与一覧表.txt介護保険料10
        ' 厚生年金保険料 is the 被保険者負担額 of the pension table row that matches the person's pension
        ' standard monthly amount, or 0 when that amount is zero or blank.
        Dim 配列厚生年金保険料(9) As TextBox
        配列厚生年金保険料(0) = 月別給与一覧表.txt厚生年金保険料1
        配列厚生年金保険料(1) = 月別給与一覧表.txt厚生年金保険料2
        配列厚生年金保険料(2) = 月別給与一覧表.txt厚生年金保険料3
        配列厚生年金保険料(3) = 月別給与一覧表.txt厚生年金保険料4
        配列厚生年金保険料(4) = 月別給与一覧表.txt厚生年金保険料5
        配列厚生年金保険料(5) = 月別給与一覧表.txt厚生年金保険料6
        配列厚生年金保険料(6) = 月別給与一覧表.txt厚生年金保険料7
        配列厚生年金保険料(7) = 月別給与一覧表.txt厚生年金保険料8
        配列厚生年金保険料(8) = 月別給与一覧表.txt厚生年金保険料9
        配列厚生年金保険料(9) = 月別給与一覧表.txt厚生年金保険料10
        ' 雇用保険料 is stored unrounded, so a value such as 903.702 feeds the deduction totals as is.
        ' Only the comma formatting at the end shows it as 904.
        Dim 配列雇用保険料(9) As TextBox
        配列雇用保険料(0) = 月別給与一覧表.txt雇用保険料1
        配列雇用保険料(1) = 月別給与一覧表.txt雇用保険料2
        配列雇用保険料(2) = 月別給与一覧表.txt雇用保険料3
        配列雇用保険料(3) = 月別給与一覧表.txt雇用保険料4
        配列雇用保険料(4) = 月別給与一覧表.txt雇用保険料5
        配列雇用保険料(5) = 月別給与一覧表.txt雇用保険料6
        配列雇用保険料(6) = 月別給与一覧表.txt雇用保険料7
        配列雇用保険料(7) = 月別給与一覧表.txt雇用保険料8
        配列雇用保険料(8) = 月別給与一覧表.txt雇用保険料9
        配列雇用保険料(9) = 月別給与一覧表.txt雇用保険料10
        ' When present, 社会保険料調整額 goes through Int, which drops a fraction toward negative
        ' infinity: 12.5 becomes 12 and -12.5 becomes -13.
        Dim 配列社会保険料調整額(9) As TextBox
        配列社会保険料調整額(0) = 月別給与一覧表.txt社会保険料調整額1
        配列社会保険料調整額(1) = 月別給与一覧表.txt社会保険料調整額2
        配列社会保険料調整額(2) = 月別給与一覧表.txt社会保険料調整額3
        配列社会保険料調整額(3) = 月別給与一覧表.txt社会保険料調整額4
        配列社会保険料調整額(4) = 月別給与一覧表.txt社会保険料調整額5
        配列社会保険料調整額(5) = 月別給与一覧表.txt社会保険料調整額6
        配列社会保険料調整額(6) = 月別給与一覧表.txt社会保険料調整額7
        配列社会保険料調整額(7) = 月別給与一覧表.txt社会保険料調整額8
        配列社会保険料調整額(8) = 月別給与一覧表.txt社会保険料調整額9
        配列社会保険料調整額(9) = 月別給与一覧表.txt社会保険料調整額10
        ' Sums the four insurance boxes and the adjustment. In the first loop the insurance boxes
        ' still hold earlier contents, so the second loop recomputes this total after it sets
        ' them.
        Dim 配列社会保険料控除額の合計(9) As TextBox
        配列社会保険料控除額の合計(0) = 月別給与一覧表.txt社会保険料控除額の合計1
        配列社会保険料控除額の合計(1) = 月別給与一覧表.txt社会保険料控除額の合計2
        配列社会保険料控除額の合計(2) = 月別給与一覧表.txt社会保険料控除額の合計3
        配列社会保険料控除額の合計(3) = 月別給与一覧表.txt社会保険料控除額の合計4
        配列社会保険料控除額の合計(4) = 月別給与一覧表.txt社会保険料控除額の合計5
        配列社会保険料控除額の合計(5) = 月別給与一覧表.txt社会保険料控除額の合計6
        配列社会保険料控除額の合計(6) = 月別給与一覧表.txt社会保険料控除額の合計7
        配列社会保険料控除額の合計(7) = 月別給与一覧表.txt社会保険料控除額の合計8
        配列社会保険料控除額の合計(8) = 月別給与一覧表.txt社会保険料控除額の合計9
        配列社会保険料控除額の合計(9) = 月別給与一覧表.txt社会保険料控除額の合計10
        ' 源泉所得税 uses six brackets of 課税対象額, each a rate times the amount minus a fixed sum,
        ' rounded to the nearest 10 yen by Int(x / 10 + 0.5) * 10. Example: 200,000 lies in
        ' 162,501 to 275,000, so 200,000 × 0.1021 − 8,296 = 12,124, which gives 1,212.9 after /10
        ' + 0.5, Int 1,212, and a tax of 12,120. Example: 100,000 × 0.05105 = 5,105 rounds up to
        ' 5,110.
        Dim 配列源泉所得税(9) As TextBox
        配列源泉所得税(0) = 月別給与一覧表.txt源泉所得税1
        配列源泉所得税(1) = 月別給与一覧表.txt源泉所得税2
        配列源泉所得税(2) = 月別給与一覧表.txt源泉所得税3
        配列源泉所得税(3) = 月別給与一覧表.txt源泉所得税4
        配列源泉所得税(4) = 月別給与一覧表.txt源泉所得税5
        配列源泉所得税(5) = 月別給与一覧表.txt源泉所得税6
        配列源泉所得税(6) = 月別給与一覧表.txt源泉所得税7
        配列源泉所得税(7) = 月別給与一覧表.txt源泉所得税8
        配列源泉所得税(8) = 月別給与一覧表.txt源泉所得税9
        配列源泉所得税(9) = 月別給与一覧表.txt源泉所得税10
        ' 住民税 is always taken from the 住民税第２回目以降 column.
        Dim 配列住民税(9) As TextBox
        配列住民税(0) = 月別給与一覧表.txt住民税1
        配列住民税(1) = 月別給与一覧表.txt住民税2
        配列住民税(2) = 月別給与一覧表.txt住民税3
        配列住民税(3) = 月別給与一覧表.txt住民税4
        配列住民税(4) = 月別給与一覧表.txt住民税5
        配列住民税(5) = 月別給与一覧表.txt住民税6
        配列住民税(6) = 月別給与一覧表.txt住民税7
        配列住民税(7) = 月別給与一覧表.txt住民税8
        配列住民税(8) = 月別給与一覧表.txt住民税9
        配列住民税(9) = 月別給与一覧表.txt住民税10
        ' 積立金 is a deduction inside 税金等控除額の合計, whereas 税還付 and 年末調整不足額 only adjust net pay after
        ' all deductions.
        Dim 配列積立金(9) As TextBox
        配列積立金(0) = 月別給与一覧表.txt積立金1
        配列積立金(1) = 月別給与一覧表.txt積立金2
        配列積立金(2) = 月別給与一覧表.txt積立金3
        配列積立金(3) = 月別給与一覧表.txt積立金4
        配列積立金(4) = 月別給与一覧表.txt積立金5
        配列積立金(5) = 月別給与一覧表.txt積立金6
        配列積立金(6) = 月別給与一覧表.txt積立金7
        配列積立金(7) = 月別給与一覧表.txt積立金8
        配列積立金(8) = 月別給与一覧表.txt積立金9
        配列積立金(9) = 月別給与一覧表.txt積立金10
        ' 税還付 is added to net pay and 年末調整不足額 is subtracted from it. Example: 総支給額 320,000, 総控除額
        ' 45,903.702, 還付 1,000 and 不足 0 give 320,000 − 45,903 + 1,000 = 275,097, because Int drops
        ' the fraction of the deduction total.
        Dim 配列税還付(9) As TextBox
        配列税還付(0) = 月別給与一覧表.txt税還付1
        配列税還付(1) = 月別給与一覧表.txt税還付2
        配列税還付(2) = 月別給与一覧表.txt税還付3
        配列税還付(3) = 月別給与一覧表.txt税還付4
        配列税還付(4) = 月別給与一覧表.txt税還付5
        配列税還付(5) = 月別給与一覧表.txt税還付6
        配列税還付(6) = 月別給与一覧表.txt税還付7
        配列税還付(7) = 月別給与一覧表.txt税還付8
        配列税還付(8) = 月別給与一覧表.txt税還付9
        配列税還付(9) = 月別給与一覧表.txt税還付10
        Dim 配列年末調整不足額(9) As TextBox
        配列年末調整不足額(0) = 月別給与一覧表.txt年末調整不足額1
        配列年末調整不足額(1) = 月別給与一覧表.txt年末調整不足額2
        配列年末調整不足額(2) = 月別給与一覧表.txt年末調整不足額3
        配列年末調整不足額(3) = 月別給与一覧表.txt年末調整不足額4
        配列年末調整不足額(4) = 月別給与一覧表.txt年末調整不足額5
        配列年末調整不足額(5) = 月別給与一覧表.txt年末調整不足額6
        配列年末調整不足額(6) = 月別給与一覧表.txt年末調整不足額7
        配列年末調整不足額(7) = 月別給与一覧表.txt年末調整不足額8
        配列年末調整不足額(8) = 月別給与一覧表.txt年末調整不足額9
        配列年末調整不足額(9) = 月別給与一覧表.txt年末調整不足額10
        ' 課税対象額 is the taxable total minus social insurance, so 320,000 − 45,000 = 275,000 is
        ' taxed in the second bracket and 275,001 in the third.
        Dim 配列課税対象額(9) As TextBox
        配列課税対象額(0) = 月別給与一覧表.txt課税対象額1
        配列課税対象額(1) = 月別給与一覧表.txt課税対象額2
        配列課税対象額(2) = 月別給与一覧表.txt課税対象額3
        配列課税対象額(3) = 月別給与一覧表.txt課税対象額4
        配列課税対象額(4) = 月別給与一覧表.txt課税対象額5
        配列課税対象額(5) = 月別給与一覧表.txt課税対象額6
        配列課税対象額(6) = 月別給与一覧表.txt課税対象額7
        配列課税対象額(7) = 月別給与一覧表.txt課税対象額8
        配列課税対象額(8) = 月別給与一覧表.txt課税対象額9
        配列課税対象額(9) = 月別給与一覧表.txt課税対象額10
        ' 総支給額 is the taxable total plus non-taxable pay, truncated via Int on the first term.
        Dim 配列総支給額(9) As TextBox
        配列総支給額(0) = 月別給与一覧表.txt総支給額1
        配列総支給額(1) = 月別給与一覧表.txt総支給額2
        配列総支給額(2) = 月別給与一覧表.txt総支給額3
        配列総支給額(3) = 月別給与一覧表.txt総支給額4
        配列総支給額(4) = 月別給与一覧表.txt総支給額5
        配列総支給額(5) = 月別給与一覧表.txt総支給額6
        配列総支給額(6) = 月別給与一覧表.txt総支給額7
        配列総支給額(7) = 月別給与一覧表.txt総支給額8
        配列総支給額(8) = 月別給与一覧表.txt総支給額9
        配列総支給額(9) = 月別給与一覧表.txt総支給額10
        ' 税金等控除額の合計 is withholding tax plus resident tax plus savings.
        Dim 配列税金等控除額の合計(9) As TextBox
        配列税金等控除額の合計(0) = 月別給与一覧表.txt税金等控除額の合計1
        配列税金等控除額の合計(1) = 月別給与一覧表.txt税金等控除額の合計2
        配列税金等控除額の合計(2) = 月別給与一覧表.txt税金等控除額の合計3
        配列税金等控除額の合計(3) = 月別給与一覧表.txt税金等控除額の合計4
        配列税金等控除額の合計(4) = 月別給与一覧表.txt税金等控除額の合計5
        配列税金等控除額の合計(5) = 月別給与一覧表.txt税金等控除額の合計6
        配列税金等控除額の合計(6) = 月別給与一覧表.txt税金等控除額の合計7
        配列税金等控除額の合計(7) = 月別給与一覧表.txt税金等控除額の合計8
        配列税金等控除額の合計(8) = 月別給与一覧表.txt税金等控除額の合計9
        配列税金等控除額の合計(9) = 月別給与一覧表.txt税金等控除額の合計10
        ' 総控除額 combines the social insurance total and the tax-and-other total.
        Dim 配列総控除額(9) As TextBox
        配列総控除額(0) = 月別給与一覧表.txt総控除額1
        配列総控除額(1) = 月別給与一覧表.txt総控除額2
        配列総控除額(2) = 月別給与一覧表.txt総控除額3
        配列総控除額(3) = 月別給与一覧表.txt総控除額4
        配列総控除額(4) = 月別給与一覧表.txt総控除額5
        配列総控除額(5) = 月別給与一覧表.txt総控除額6
        配列総控除額(6) = 月別給与一覧表.txt総控除額7
        配列総控除額(7) = 月別給与一覧表.txt総控除額8
        配列総控除額(8) = 月別給与一覧表.txt総控除額9
        配列総控除額(9) = 月別給与一覧表.txt総控除額10
        ' 差引支給額 is gross pay minus total deductions, with the refund and year-end shortfall
        ' applied afterwards.
        Dim 配列差引支給額(9) As TextBox
        配列差引支給額(0) = 月別給与一覧表.txt差引支給額1
        配列差引支給額(1) = 月別給与一覧表.txt差引支給額2
        配列差引支給額(2) = 月別給与一覧表.txt差引支給額3
        配列差引支給額(3) = 月別給与一覧表.txt差引支給額4
        配列差引支給額(4) = 月別給与一覧表.txt差引支給額5
        配列差引支給額(5) = 月別給与一覧表.txt差引支給額6
        配列差引支給額(6) = 月別給与一覧表.txt差引支給額7
        配列差引支給額(7) = 月別給与一覧表.txt差引支給額8
        配列差引支給額(8) = 月別給与一覧表.txt差引支給額9
        配列差引支給額(9) = 月別給与一覧表.txt差引支給額10

        'ラジオボタンRadioButton6の処理
        ' 雇用保険料は表示1と同じく、基本給及び諸手当の合計 × 雇用保険料率の労働者負担 / 1000。
        Dim da雇用保険料率 As New OleDb.OleDbDataAdapter("SELECT * FROM 雇用保険料率", cn)
        ' The employment insurance rate table is loaded whether or not RadioButton6 is checked.
        ' Only its first row's 労働者負担 is read, so the table needs at least one row. Example: a rate
        ' of 3 on 301,234 gives 903.702.
        Dim dt雇用保険料率 As New DataTable
        da雇用保険料率.Fill(dt雇用保険料率)
        ' Nothing below runs unless RadioButton6 is checked; otherwise the boxes keep their
        ' earlier contents and only the queries above have run.
        If 月別給与一覧表.RadioButton6.Checked = True Then
            '本給与処理
            For i = 50 To Math.Min(59, dt給与.Rows.Count - 1)
                配列氏名(i - 50).Text = dtサービス実施者(i)("氏名").ToString
                配列就業日数(i - 50).Text = dt給与(i)("就業日数").ToString
                配列出勤日数(i - 50).Text = dt給与(i)("出勤日数").ToString
                配列有給休暇日数(i - 50).Text = dt給与(i)("有給休暇日数").ToString
                配列特別日数(i - 50).Text = dt給与(i)("特別日数").ToString
                配列欠勤日数(i - 50).Text = dt給与(i)("欠勤日数").ToString
                配列遅刻日数(i - 50).Text = dt給与(i)("遅刻日数").ToString
                配列出勤時間(i - 50).Text = Val(dt給与(i)("出勤時間").ToString)
                配列残業時間(i - 50).Text = dt給与(i)("残業時間").ToString
                配列深夜時間(i - 50).Text = dt給与(i)("深夜残業時間").ToString
                配列休日時間(i - 50).Text = dt給与(i)("休日出勤時間").ToString
                ' The three checks run in this order and each one overwrites the last. A row with
                ' 基本給 200,000 and 時給 1,000 at 80 hours therefore shows 80,000. Val makes an empty
                ' stored value 0, so its check is skipped.
                If Val(dt給与(i)("基本給").ToString) <> 0 Then
                    配列基本給(i - 50).Text = Int(dt給与(i)("基本給").ToString)
                End If
                If Val(dt給与(i)("時給").ToString) <> 0 Then
                    配列基本給(i - 50).Text = Val(dt給与(i)("出勤時間").ToString) * Int(dt給与(i)("時給").ToString)
                End If
                ' 日給 is checked last and wins over both other candidates: 出勤日数 20 × 日給 9,000 gives
                ' 180,000.
                If Val(dt給与(i)("日給").ToString) <> 0 Then
                    配列基本給(i - 50).Text = Val(dt給与(i)("出勤日数").ToString) * Int(dt給与(i)("日給").ToString)
                End If
                配列時間外手当(i - 50).Text = Int(Val(dt給与(i)("残業単価").ToString) * Val(配列残業時間(i - 50).Text) + Val(dt給与(i)("深夜残業単価").ToString) * Val(配列深夜時間(i - 50).Text) + Val(dt給与(i)("休日残業単価").ToString) * Val(配列休日時間(i - 50).Text))
                配列賞与(i - 50).Text = dt給与(i)("賞与").ToString
                配列家族手当(i - 50).Text = dt給与(i)("家族手当").ToString
                配列業務手当(i - 50).Text = dt給与(i)("業務手当").ToString
                配列皆勤手当(i - 50).Text = dt給与(i)("皆勤手当").ToString
                配列役職手当(i - 50).Text = dt給与(i)("役職手当").ToString
                配列課税分交通費(i - 50).Text = dt給与(i)("課税分交通費").ToString
                配列基本給及び諸手当の合計(i - 50).Text = Val(配列基本給(i - 50).Text) + Int(配列時間外手当(i - 50).Text) + Val(配列賞与(i - 50).Text) + Val(配列家族手当(i - 50).Text) + Val(配列業務手当(i - 50).Text) + Val(配列皆勤手当(i - 50).Text) + Val(配列役職手当(i - 50).Text) + Val(配列課税分交通費(i - 50).Text)
                配列非課税分交通費(i - 50).Text = Int(Val(dt給与(i)("非課税分交通費").ToString) / 10) * 10
                ' ToString of a DBNull value is an empty string, so a null column shows 0 instead
                ' of a blank and the later Decimal conversion has a number to read.
                If (dt給与(i)("その他の非課税分").ToString) <> "" Then
                    配列その他の非課税分(i - 50).Text = dt給与(i)("その他の非課税分").ToString
                Else
                    配列その他の非課税分(i - 50).Text = 0
                End If
                ' Unlike the other optional columns, this one is truncated with Int before it is
                ' shown.
                If (dt給与(i)("社会保険料調整額").ToString) <> "" Then
                    配列社会保険料調整額(i - 50).Text = Int(dt給与(i)("社会保険料調整額").ToString)
                Else
                    配列社会保険料調整額(i - 50).Text = 0
                End If
                配列社会保険料控除額の合計(i - 50).Text = Val(配列健康保険料(i - 50).Text) + Val(配列介護保険料(i - 50).Text) + Val(配列厚生年金保険料(i - 50).Text) + Val(配列雇用保険料(i - 50).Text) + Val(配列社会保険料調整額(i - 50).Text)
                配列住民税(i - 50).Text = dt給与(i)("住民税第２回目以降").ToString
                ' 積立金, 税還付 and 年末調整不足額 each follow the same null-to-0 rule, so the sums in the
                ' second loop never meet an empty box from these columns.
                If (dt給与(i)("積立金").ToString) <> "" Then
                    配列積立金(i - 50).Text = dt給与(i)("積立金").ToString
                Else
                    配列積立金(i - 50).Text = 0
                End If
                If (dt給与(i)("税還付").ToString) <> "" Then
                    配列税還付(i - 50).Text = dt給与(i)("税還付").ToString
                Else
                    配列税還付(i - 50).Text = 0
                End If
                If (dt給与(i)("年末調整不足額").ToString) <> "" Then
                    配列年末調整不足額(i - 50).Text = dt給与(i)("年末調整不足額").ToString
                Else
                    配列年末調整不足額(i - 50).Text = 0
                End If
            Next
            '登録　実施者処理
            'データアダプタを生成する
            Dim daサービス実施者実施者 As New System.Data.OleDb.OleDbDataAdapter("SELECT * FROM サービス実施者 WHERE 整理番号=?", cn)
            ' Val gives 0 for an empty or non-numeric box, so the query would then look for 整理番号
            ' 0.
            daサービス実施者実施者.SelectCommand.Parameters.AddWithValue("@整理番号", Val(登録.txt実施者整理番号.Text))
            'データテーブルを生成する
            Dim dtサービス実施者実施者 As New DataTable
            'データアダプタの内容をデータテーブルにFillする
            daサービス実施者実施者.Fill(dtサービス実施者実施者)

            'データアダプタを生成する
            Dim da基本情報 As New System.Data.OleDb.OleDbDataAdapter("SELECT 基本データ.* FROM 基本データ", cn)
            ' The insurance steps below read the row of each pay row's WoID from this table, so a
            ' 基本データ row must exist for every person on the page. It supplies that row's standard
            ' monthly amounts.
            'データテーブルを生成する
            Dim dt基本情報 As New DataTable
            'データアダプタの内容をデータテーブルにFillする
            da基本情報.Fill(dt基本情報)

            'データアダプタを生成する
            Dim da健康保険料額表 As New System.Data.OleDb.OleDbDataAdapter("SELECT * FROM 健康保険料額表", cn)
            'データテーブルを生成する
            Dim dt健康保険料額表 As New DataTable
            'データアダプタの内容をデータテーブルにFillする
            da健康保険料額表.Fill(dt健康保険料額表)

            'データアダプタを生成する
            Dim da厚生年金保険料額表 As New System.Data.OleDb.OleDbDataAdapter("SELECT * FROM 厚生年金保険料額表", cn)
            'データテーブルを生成する
            Dim dt厚生年金保険料額表 As New DataTable
            'データアダプタの内容をデータテーブルにFillする
            da厚生年金保険料額表.Fill(dt厚生年金保険料額表)

            ' Second pass over the same rows. It reads the base pay, allowances and optional
            ' deductions back from the boxes the first loop wrote, so it must run after that loop.
            For i = 50 To Math.Min(59, dt給与.Rows.Count - 1)
                ' The filter is built as text, e.g. WoID 12 gives "WoID=12"; Select returns an
                ' array and (0) takes its first match.
                Dim 基本 As DataRow = dt基本情報.Select("WoID=" & Val(dt給与(i)("WoID").ToString))(0)
                ' Val of a null or empty standard monthly amount is 0, which skips the table
                ' lookup. A non-zero amount must equal a 標準報酬月額 in the table exactly, because the
                ' code takes the first element of the Select result.
                If Val(基本("健康保険標準報酬月額").ToString) > 0 Then
                    配列健康保険料(i - 50).Text = dt健康保険料額表.Select("標準報酬月額=" & Val(基本("健康保険標準報酬月額").ToString))(0)("介護保険第2号被保険者非該当被保険者負担分").ToString
                Else
                    配列健康保険料(i - 50).Text = 0
                End If
                配列介護保険料(i - 50).Text = IIf(基本("介護保険40歳以上65歳未満に該当") <> True, 0, (IIf(IsDBNull(基本("健康保険標準報酬月額").ToString), 0, Val(基本("健康保険標準報酬月額").ToString)) * 10) / 1000)
                ' Follows the same rule as health insurance: no lookup when the amount is zero or
                ' blank, and otherwise an exact match in the pension amount table is needed.
                If Val(基本("厚生年金保険標準報酬月額").ToString) > 0 Then
                    配列厚生年金保険料(i - 50).Text = dt厚生年金保険料額表.Select("標準報酬月額=" & Val(基本("厚生年金保険標準報酬月額").ToString))(0)("被保険者負担額").ToString
                Else
                    配列厚生年金保険料(i - 50).Text = 0
                End If
                配列基本給及び諸手当の合計(i - 50).Text = Int(配列基本給(i - 50).Text) + Int(配列時間外手当(i - 50).Text) + Val(配列賞与(i - 50).Text) + Val(配列家族手当(i - 50).Text) + Int(配列業務手当(i - 50).Text) + Val(配列皆勤手当(i - 50).Text) + Val(配列役職手当(i - 50).Text) + Val(配列課税分交通費(i - 50).Text)
                配列非課税分賃金の合計(i - 50).Text = Val(配列非課税分交通費(i - 50).Text) + Val(配列その他の非課税分(i - 50).Text)
                配列総支給額(i - 50).Text = Int(配列基本給及び諸手当の合計(i - 50).Text) + Val(配列非課税分賃金の合計(i - 50).Text)
                配列雇用保険料(i - 50).Text = Int(配列基本給及び諸手当の合計(i - 50).Text) * Val(dt雇用保険料率(0)("労働者負担").ToString) / 1000
                配列社会保険料控除額の合計(i - 50).Text = Val(配列健康保険料(i - 50).Text) + Val(配列介護保険料(i - 50).Text) + Val(配列厚生年金保険料(i - 50).Text) + Val(配列雇用保険料(i - 50).Text) + Val(配列社会保険料調整額(i - 50).Text)
                配列課税対象額(i - 50).Text = Int(配列基本給及び諸手当の合計(i - 50).Text) - Val(配列社会保険料控除額の合計(i - 50).Text)
                配列源泉所得税(i - 50).Text = IIf(Val(配列課税対象額(i - 50).Text) <= 162500, Int(Val(配列課税対象額(i - 50).Text) * 0.05105 / 10 + 0.5) * 10, IIf(Val(配列課税対象額(i - 50).Text) >= 162501 And Val(配列課税対象額(i - 50).Text) <= 275000, Int(((Val(配列課税対象額(i - 50).Text) * 0.1021) - 8296) / 10 + 0.5) * 10, IIf(Val(配列課税対象額(i - 50).Text) >= 275001 And Val(配列課税対象額(i - 50).Text) <= 579166, Int(((Val(配列課税対象額(i - 50).Text) * 0.2042) - 36374) / 10 + 0.5) * 10, IIf(Val(配列課税対象額(i - 50).Text) >= 579167 And Val(配列課税対象額(i - 50).Text) <= 750000, Int(((Val(配列課税対象額(i - 50).Text) * 0.23483) - 54113) / 10 + 0.5) * 10, IIf(Val(配列課税対象額(i - 50).Text) >= 750001 And Val(配列課税対象額(i - 50).Text) <= 1500000, Int(((Val(配列課税対象額(i - 50).Text) * 0.33693) - 130668) / 10 + 0.5) * 10, IIf(Val(配列課税対象額(i - 50).Text) >= 1500001, Int(((Val(配列課税対象額(i - 50).Text) * 0.4084) - 237893) / 10 + 0.5) * 10, ""))))))
                配列税金等控除額の合計(i - 50).Text = Val(配列源泉所得税(i - 50).Text) + Val(配列住民税(i - 50).Text) + Val(配列積立金(i - 50).Text)
                配列総控除額(i - 50).Text = Val(配列社会保険料控除額の合計(i - 50).Text) + Val(配列税金等控除額の合計(i - 50).Text)
                配列差引支給額(i - 50).Text = Int(配列総支給額(i - 50).Text) - Int(配列総控除額(i - 50).Text) + Val(配列税還付(i - 50).Text) - Val(配列年末調整不足額(i - 50).Text)
            Next
            合計()
            ' 合計 is called just before this pass, while the boxes still hold plain numbers. The
            ' formatting comes last because comma text does not read back with Val: Val("1,234")
            ' gives 1. Each box is converted to Decimal, which needs numeric text, and then shown
            ' with "#,##0", so 1234567 becomes 1,234,567 and 903.702 becomes 904.
            For i = 50 To Math.Min(59, dt給与.Rows.Count - 1)
                ' These Decimals are declared inside the loop, and each one is assigned from its
                ' box before it is formatted, so no value carries over from the previous row.
                Dim 就業日数変換, 出勤日数変換, 有給休暇日数変換, 特別日数変換, 欠勤日数変換, 遅刻日数変換, 出勤時間変換, 残業時間変換, 深夜残業時間変換, 休日出勤時間変換, 基本給変換, 時間外手当変換 As Decimal
                Dim 家族手当変換, 業務手当変換, 皆勤手当変換, 役職手当変換, 課税分交通費変換, 基本給及び諸手当の合計変換, 非課税分交通費変換, その他の非課税分変換, 非課税分賃金の合計変換 As Decimal
                Dim 健康保険料変換, 介護保険料変換, 厚生年金保険料変換, 雇用保険料変換, 社会保険料調整額変換, 社会保険料控除額の合計変換, 源泉所得税変換, 住民税変換, 積立金変換, 税還付変換, 年末調整不足額変換 As Decimal
                Dim 課税対象額変換, 総支給額変換, 税金等控除額の合計変換, 総控除額変換, 差引支給額変換 As Decimal
                '給与のテキストボックスをカンマ付にする
                就業日数変換 = 配列就業日数(i - 50).Text
                出勤日数変換 = 配列出勤日数(i - 50).Text
                有給休暇日数変換 = 配列有給休暇日数(i - 50).Text
                特別日数変換 = 配列特別日数(i - 50).Text
                欠勤日数変換 = 配列欠勤日数(i - 50).Text
                遅刻日数変換 = 配列遅刻日数(i - 50).Text
                出勤時間変換 = 配列出勤時間(i - 50).Text
                残業時間変換 = 配列残業時間(i - 50).Text
                深夜残業時間変換 = 配列深夜時間(i - 50).Text
                休日出勤時間変換 = 配列休日時間(i - 50).Text
                基本給変換 = 配列基本給(i - 50).Text
                時間外手当変換 = 配列時間外手当(i - 50).Text
                家族手当変換 = 配列家族手当(i - 50).Text
                業務手当変換 = 配列業務手当(i - 50).Text
                皆勤手当変換 = 配列皆勤手当(i - 50).Text
                役職手当変換 = 配列役職手当(i - 50).Text
                課税分交通費変換 = 配列課税分交通費(i - 50).Text
                非課税分交通費変換 = 配列非課税分交通費(i - 50).Text
                その他の非課税分変換 = 配列その他の非課税分(i - 50).Text
                健康保険料変換 = 配列健康保険料(i - 50).Text
                介護保険料変換 = 配列介護保険料(i - 50).Text
                厚生年金保険料変換 = 配列厚生年金保険料(i - 50).Text
                雇用保険料変換 = 配列雇用保険料(i - 50).Text
                社会保険料調整額変換 = 配列社会保険料調整額(i - 50).Text
                源泉所得税変換 = 配列源泉所得税(i - 50).Text
                住民税変換 = 配列住民税(i - 50).Text
                積立金変換 = 配列積立金(i - 50).Text
                税還付変換 = 配列税還付(i - 50).Text
                年末調整不足額変換 = 配列年末調整不足額(i - 50).Text
                課税対象額変換 = 配列課税対象額(i - 50).Text
                総支給額変換 = 配列総支給額(i - 50).Text
                税金等控除額の合計変換 = 配列税金等控除額の合計(i - 50).Text
                総控除額変換 = 配列総控除額(i - 50).Text
                社会保険料控除額の合計変換 = 配列社会保険料控除額の合計(i - 50).Text
                差引支給額変換 = 配列差引支給額(i - 50).Text
                基本給及び諸手当の合計変換 = 配列基本給及び諸手当の合計(i - 50).Text
                非課税分賃金の合計変換 = 配列非課税分賃金の合計(i - 50).Text
                配列就業日数(i - 50).Text = 就業日数変換.ToString("#,##0")
                配列出勤日数(i - 50).Text = 出勤日数変換.ToString("#,##0")
                配列有給休暇日数(i - 50).Text = 有給休暇日数変換.ToString("#,##0")
                配列特別日数(i - 50).Text = 特別日数変換.ToString("#,##0")
                配列欠勤日数(i - 50).Text = 欠勤日数変換.ToString("#,##0")
                配列遅刻日数(i - 50).Text = 遅刻日数変換.ToString("#,##0")
                配列出勤時間(i - 50).Text = 出勤時間変換.ToString("#,##0")
                配列残業時間(i - 50).Text = 残業時間変換.ToString("#,##0")
                配列深夜時間(i - 50).Text = 深夜残業時間変換.ToString("#,##0")
                配列休日時間(i - 50).Text = 休日出勤時間変換.ToString("#,##0")
                配列基本給(i - 50).Text = 基本給変換.ToString("#,##0")
                配列時間外手当(i - 50).Text = 時間外手当変換.ToString("#,##0")
                配列家族手当(i - 50).Text = 家族手当変換.ToString("#,##0")
                配列業務手当(i - 50).Text = 業務手当変換.ToString("#,##0")
                配列皆勤手当(i - 50).Text = 皆勤手当変換.ToString("#,##0")
                配列役職手当(i - 50).Text = 役職手当変換.ToString("#,##0")
                配列課税分交通費(i - 50).Text = 課税分交通費変換.ToString("#,##0")
                配列非課税分交通費(i - 50).Text = 非課税分交通費変換.ToString("#,##0")
                配列その他の非課税分(i - 50).Text = その他の非課税分変換.ToString("#,##0")
                配列健康保険料(i - 50).Text = 健康保険料変換.ToString("#,##0")
                配列介護保険料(i - 50).Text = 介護保険料変換.ToString("#,##0")
                配列厚生年金保険料(i - 50).Text = 厚生年金保険料変換.ToString("#,##0")
                配列雇用保険料(i - 50).Text = 雇用保険料変換.ToString("#,##0")
                配列社会保険料調整額(i - 50).Text = 社会保険料調整額変換.ToString("#,##0")
                配列源泉所得税(i - 50).Text = 源泉所得税変換.ToString("#,##0")
                配列住民税(i - 50).Text = 住民税変換.ToString("#,##0")
                配列積立金(i - 50).Text = 積立金変換.ToString("#,##0")
                配列税還付(i - 50).Text = 税還付変換.ToString("#,##0")
                配列年末調整不足額(i - 50).Text = 年末調整不足額変換.ToString("#,##0")
                配列課税対象額(i - 50).Text = 課税対象額変換.ToString("#,##0")
                配列総支給額(i - 50).Text = 総支給額変換.ToString("#,##0")
                配列税金等控除額の合計(i - 50).Text = 税金等控除額の合計変換.ToString("#,##0")
                配列総控除額(i - 50).Text = 総控除額変換.ToString("#,##0")
                配列社会保険料控除額の合計(i - 50).Text = 社会保険料控除額の合計変換.ToString("#,##0")
                配列差引支給額(i - 50).Text = 差引支給額変換.ToString("#,##0")
                配列基本給及び諸手当の合計(i - 50).Text = 基本給及び諸手当の合計変換.ToString("#,##0")
                配列非課税分賃金の合計(i - 50).Text = 非課税分賃金の合計変換.ToString("#,##0")
            Next
            '合計のテキストボックスを全てカンマ付にする
            Dim 基本給合計変換, 時間外手当合計変換, 家族手当合計変換, 業務手当合計変換, 皆勤手当合計変換, 役職手当合計変換, 課税分交通費合計変換, 基本給及び諸手当の合計の合計変換, 非課税分交通費合計変換, その他の非課税分合計変換, 非課税分賃金の合計の合計変換 As Decimal
            ' The total boxes are treated the same way once 合計 has run: each is read as a Decimal
            ' and rewritten with separators, so it must hold numeric text at this point. There is
            ' no 賞与 total among them.
            Dim 健康保険料合計変換, 介護保険料合計変換, 厚生年金保険料合計変換, 雇用保険料合計変換, 社会保険料調整額合計変換, 社会保険料控除額の合計の合計変換, 源泉所得税合計変換, 住民税合計変換, 積立金合計変換, 税還付合計変換, 年末調整不足額合計変換 As Decimal
            Dim 課税対象額合計変換, 総支給額合計変換, 税金等控除額の合計の合計変換, 総控除額合計変換, 差引支給額合計変換 As Decimal

            基本給合計変換 = 月別給与一覧表.txt基本給合計.Text
            時間外手当合計変換 = 月別給与一覧表.txt時間外手当合計.Text
            家族手当合計変換 = 月別給与一覧表.txt家族手当合計.Text
            業務手当合計変換 = 月別給与一覧表.txt業務手当合計.Text
            皆勤手当合計変換 = 月別給与一覧表.txt皆勤手当合計.Text
            役職手当合計変換 = 月別給与一覧表.txt役職手当合計.Text
            課税分交通費合計変換 = 月別給与一覧表.txt課税分交通費合計.Text
            非課税分交通費合計変換 = 月別給与一覧表.txt非課税分交通費合計.Text
            その他の非課税分合計変換 = 月別給与一覧表.txtその他の非課税分合計.Text
            健康保険料合計変換 = 月別給与一覧表.txt健康保険料合計.Text
            介護保険料合計変換 = 月別給与一覧表.txt介護保険料合計.Text
            厚生年金保険料合計変換 = 月別給与一覧表.txt厚生年金保険料合計.Text
            雇用保険料合計変換 = 月別給与一覧表.txt雇用保険料合計.Text
            社会保険料調整額合計変換 = 月別給与一覧表.txt社会保険料調整額合計.Text
            源泉所得税合計変換 = 月別給与一覧表.txt源泉所得税合計.Text
            住民税合計変換 = 月別給与一覧表.txt住民税合計.Text
            積立金合計変換 = 月別給与一覧表.txt積立金合計.Text
            税還付合計変換 = 月別給与一覧表.txt税還付合計.Text
            年末調整不足額合計変換 = 月別給与一覧表.txt年末調整不足額合計.Text
            課税対象額合計変換 = 月別給与一覧表.txt課税対象額合計.Text
            総支給額合計変換 = 月別給与一覧表.txt総支給額合計.Text
            税金等控除額の合計の合計変換 = 月別給与一覧表.txt税金等控除額の合計の合計.Text
            総控除額合計変換 = 月別給与一覧表.txt総控除額合計.Text
            社会保険料控除額の合計の合計変換 = 月別給与一覧表.txt社会保険料控除額の合計の合計.Text
            差引支給額合計変換 = 月別給与一覧表.txt差引支給額合計.Text
            基本給及び諸手当の合計の合計変換 = 月別給与一覧表.txt基本給及び諸手当の合計の合計.Text
            非課税分賃金の合計の合計変換 = 月別給与一覧表.txt非課税分賃金の合計の合計.Text
            月別給与一覧表.txt基本給合計.Text = 基本給合計変換.ToString("#,##0")
            月別給与一覧表.txt時間外手当合計.Text = 時間外手当合計変換.ToString("#,##0")
            月別給与一覧表.txt家族手当合計.Text = 家族手当合計変換.ToString("#,##0")
            月別給与一覧表.txt業務手当合計.Text = 業務手当合計変換.ToString("#,##0")
            月別給与一覧表.txt皆勤手当合計.Text = 皆勤手当合計変換.ToString("#,##0")
            月別給与一覧表.txt役職手当合計.Text = 役職手当合計変換.ToString("#,##0")
            月別給与一覧表.txt課税分交通費合計.Text = 課税分交通費合計変換.ToString("#,##0")
            月別給与一覧表.txt非課税分交通費合計.Text = 非課税分交通費合計変換.ToString("#,##0")
            月別給与一覧表.txtその他の非課税分合計.Text = その他の非課税分合計変換.ToString("#,##0")
            月別給与一覧表.txt健康保険料合計.Text = 健康保険料合計変換.ToString("#,##0")
            月別給与一覧表.txt介護保険料合計.Text = 介護保険料合計変換.ToString("#,##0")
            月別給与一覧表.txt厚生年金保険料合計.Text = 厚生年金保険料合計変換.ToString("#,##0")
            月別給与一覧表.txt雇用保険料合計.Text = 雇用保険料合計変換.ToString("#,##0")
            月別給与一覧表.txt社会保険料調整額合計.Text = 社会保険料調整額合計変換.ToString("#,##0")
            月別給与一覧表.txt源泉所得税合計.Text = 源泉所得税合計変換.ToString("#,##0")
            月別給与一覧表.txt住民税合計.Text = 住民税合計変換.ToString("#,##0")
            月別給与一覧表.txt積立金合計.Text = 積立金合計変換.ToString("#,##0")
            月別給与一覧表.txt税還付合計.Text = 税還付合計変換.ToString("#,##0")
            月別給与一覧表.txt年末調整不足額合計.Text = 年末調整不足額合計変換.ToString("#,##0")
            月別給与一覧表.txt課税対象額合計.Text = 課税対象額合計変換.ToString("#,##0")
            月別給与一覧表.txt総支給額合計.Text = 総支給額合計変換.ToString("#,##0")
            月別給与一覧表.txt税金等控除額の合計の合計.Text = 税金等控除額の合計の合計変換.ToString("#,##0")
            月別給与一覧表.txt総控除額合計.Text = 総控除額合計変換.ToString("#,##0")
            月別給与一覧表.txt社会保険料控除額の合計の合計.Text = 社会保険料控除額の合計の合計変換.ToString("#,##0")
            月別給与一覧表.txt差引支給額合計.Text = 差引支給額合計変換.ToString("#,##0")
            月別給与一覧表.txt基本給及び諸手当の合計の合計.Text = 基本給及び諸手当の合計の合計変換.ToString("#,##0")
            月別給与一覧表.txt非課税分賃金の合計の合計.Text = 非課税分賃金の合計の合計変換.ToString("#,##0")

        End If
    End Sub
End Module
