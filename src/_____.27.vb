Partial Public Class 賞与一覧表
    Inherits Form

#Region "メソッド"
    '-------------------------------------------------------------------------------
    '   今期の賞与年月
    '-------------------------------------------------------------------------------
    Private Function 今期の賞与年月() As String '一覧表のページと保存が使う支給年月
        '6～10月は今年の「.07」、11・12月は今年の「.12」、1～5月は前年の「.12」
        Return "H" & Year(Now) - IIf(Month(Now) < 6, 1989, 1988) & IIf(Month(Now) >= 6 And Month(Now) < 11, ".07", ".12")
    End Function

    '-------------------------------------------------------------------------------
    '   ページの先頭
    '-------------------------------------------------------------------------------
    Friend Function ページの先頭() As Integer '選んだページの1行目が今期の賞与の行の何番目か（0から数える）
        '1～10人目のページは0、11～20人目は10、……
        Return Math.Max(Array.FindIndex({RadioButton1, RadioButton2, RadioButton3, RadioButton4, RadioButton5, RadioButton6, RadioButton7, RadioButton8, RadioButton9, RadioButton10}, Function(r) r.Checked), 0) * 10
    End Function

    '-------------------------------------------------------------------------------
    '   表示
    '-------------------------------------------------------------------------------
    Private Sub 表示() '賞与年月を表示する処理

        '変数「targetDate」に賞与年月を入力する
        '例：本日が2008年11月８日の場合、targetDateは「H20.12」の文字列値になる
        Dim targetDate As String = 今期の賞与年月()

        'データベースに接続する
        Dim cnn As New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")

        '「サービス実施者」テーブルから必要なデータを抽出するSQL文を設定する
        Dim sqlSc As String = _
            "SELECT サービス実施者.氏名 FROM サービス実施者 ORDER BY 整理番号;"

        'SQL文を実行してデータアダプター変数「daSc」に値をセットする
        Dim daSc As New OleDb.OleDbDataAdapter(sqlSc, cnn)

        '「サービス実施者」テーブルのデータを格納するデータテーブル変数「dtSc」を宣言する
        Dim dtSc As New DataTable

        'データテーブル「dtSc」に「サービス実施者」テーブルのデータを書き込む
        daSc.Fill(dtSc)

        '「給与」テーブルから必要なデータを抽出するSQL文を設定する
        Dim sqlKyu As String = _
            "SELECT 給与.* FROM 給与 ORDER BY 給与.WoID;"

        'SQL文を実行してデータアダプター変数「daKyu」に値をセットする
        Dim daKyu As New OleDb.OleDbDataAdapter(sqlKyu, cnn)

        '「給与」テーブルのデータを格納するデータテーブル変数「dtKyu」を宣言する
        Dim dtKyu As New DataTable

        'データテーブル「dtKyu」に「給与」テーブルのデータを書き込む
        daKyu.Fill(dtKyu)

        '「基本データ」テーブルから必要なデータを抽出するSQL文を設定する
        Dim sqlKho As String = _
            "SELECT * FROM 基本データ"

        'SQL文を実行してデータアダプター変数「daKho」に値をセットする
        Dim daKho As New OleDb.OleDbDataAdapter(sqlKho, cnn)

        '「基本データ」テーブルのデータを格納するデータテーブル変数「dtKho」を宣言する
        Dim dtKho As New DataTable

        'データテーブル「dtKho」に「基本データ」テーブルのデータを書き込む
        daKho.Fill(dtKho)

        '変数「sqlSh」に「賞与」テーブルから必要なデータを抽出するためのSQL文を設定する
        Dim sqlSh As String = _
            "SELECT 賞与.*, サービス実施者.氏名 FROM 賞与 INNER JOIN サービス実施者 ON 賞与.WoID = サービス実施者.整理番号 WHERE 支給年月=?;"

        'SQL文を実行してデータアダプター変数「daSh」に値をセットする
        Dim daSh As New OleDb.OleDbDataAdapter(sqlSh, cnn)
        ' OLE DB binds each ? marker by position, not by the name given here, so any further ?
        ' added to the query needs its parameter added in the same order. The match is an exact
        ' text comparison. In 2024, targetDate is "H" & 36 & ".07", which gives "H36.07", and a
        ' row stored as "H36.7" would not be returned.
        daSh.SelectCommand.Parameters.AddWithValue("支給年月", targetDate)

        '賞与テーブルのデータを格納するデータテーブル変数「dtSh」を宣言する
        Dim dtSh As New DataTable

        'データテーブル「dtSh」に「賞与」テーブルのデータを書き込む
        daSh.Fill(dtSh)

        '賞与年月を表示する処理
        Label7.Text = "H" & Year(Now) - 1988

#Region "データの表示"
        '変数「i」を宣言する
        Dim i As Integer

        '氏名テキストボックス用に変数「Txt_名前」を宣言する
        Dim Txt_名前() As TextBox = _
            {txt氏名1, _
             txt氏名2, _
             txt氏名3, _
             txt氏名4, _
             txt氏名5, _
             txt氏名6, _
             txt氏名7, _
             txt氏名8, _
             txt氏名9, _
             txt氏名10}

        '健康保険厚生年金保険被保険者資格取得届チェックボックス用に変数「Chk_健康保険厚生年金加入」を宣言する
        Dim Chk_健康保険厚生年金加入() As CheckBox = _
            {chk健康保険厚生年金加入1, _
             chk健康保険厚生年金加入2, _
             chk健康保険厚生年金加入3, _
             chk健康保険厚生年金加入4, _
             chk健康保険厚生年金加入5, _
             chk健康保険厚生年金加入6, _
             chk健康保険厚生年金加入7, _
             chk健康保険厚生年金加入8, _
             chk健康保険厚生年金加入9, _
             chk健康保険厚生年金加入10}

        '介護保険該当チェックボックス用に変数「Chk_介護保険該当」を宣言する
        Dim Chk_介護保険該当() As CheckBox = _
             {chk介護保険該当1, _
              chk介護保険該当2, _
              chk介護保険該当3, _
              chk介護保険該当4, _
              chk介護保険該当5, _
              chk介護保険該当6, _
              chk介護保険該当7, _
              chk介護保険該当8, _
              chk介護保険該当8, _
              chk介護保険該当9, _
              chk介護保険該当10}

        '雇用保険に加入チェックボックス用に変数「Chk_雇用保険に加入」を宣言する
        Dim Chk_雇用保険に加入() As CheckBox = _
             {chk雇用保険に加入1, _
              chk雇用保険に加入2, _
              chk雇用保険に加入3, _
              chk雇用保険に加入4, _
              chk雇用保険に加入5, _
              chk雇用保険に加入6, _
              chk雇用保険に加入7, _
              chk雇用保険に加入8, _
              chk雇用保険に加入9, _
              chk雇用保険に加入10}

        '扶養家族数テキストボックス用に変数「Txt_扶養家族数」を宣言する
        Dim Txt_扶養家族数() As TextBox = _
             {txt扶養家族数1, _
              txt扶養家族数2, _
              txt扶養家族数3, _
              txt扶養家族数4, _
              txt扶養家族数5, _
              txt扶養家族数6, _
              txt扶養家族数7, _
              txt扶養家族数8, _
              txt扶養家族数9, _
              txt扶養家族数10}

        '前月の課税対象額テキストボックス用に変数「Txt_前月の課税対象額」を宣言する
        Dim Txt_前月の課税対象額() As TextBox = _
            {txt前月の課税対象額1, _
             txt前月の課税対象額2, _
             txt前月の課税対象額3, _
             txt前月の課税対象額4, _
             txt前月の課税対象額5, _
             txt前月の課税対象額6, _
             txt前月の課税対象額7, _
             txt前月の課税対象額8, _
             txt前月の課税対象額9, _
             txt前月の課税対象額10}

        '課税対象額に対する所得税率テキストボックス用に変数「Txt_課税対象額に対する所得税率」を宣言する
        Dim Txt_課税対象額に対する所得税率() As TextBox = _
             {txt課税対象額に対する所得税率1, _
              txt課税対象額に対する所得税率2, _
              txt課税対象額に対する所得税率3, _
              txt課税対象額に対する所得税率4, _
              txt課税対象額に対する所得税率5, _
              txt課税対象額に対する所得税率6, _
              txt課税対象額に対する所得税率7, _
              txt課税対象額に対する所得税率8, _
              txt課税対象額に対する所得税率9, _
              txt課税対象額に対する所得税率10}

        '賞与額テキストボックス用に変数「Txt_賞与額」を宣言する
        Dim Txt_賞与額() As TextBox = _
             {txt賞与額1, _
              txt賞与額2, _
              txt賞与額3, _
              txt賞与額4, _
              txt賞与額5, _
              txt賞与額6, _
              txt賞与額7, _
              txt賞与額8, _
              txt賞与額9, _
              txt賞与額10}

        '賞与及び諸手当の合計テキストボックス用に変数「Txt_賞与及び諸手当の合計」を宣言する
        Dim Txt_賞与及び諸手当の合計() As TextBox = _
             {txt賞与及び諸手当の合計1, _
              txt賞与及び諸手当の合計2, _
              txt賞与及び諸手当の合計3, _
              txt賞与及び諸手当の合計4, _
              txt賞与及び諸手当の合計5, _
              txt賞与及び諸手当の合計6, _
              txt賞与及び諸手当の合計7, _
              txt賞与及び諸手当の合計8, _
              txt賞与及び諸手当の合計9, _
              txt賞与及び諸手当の合計10}

        'その他の非課税分テキストボックス用に変数「Txt_その他の非課税分」を宣言する
        Dim Txt_その他の非課税分() As TextBox = _
             {txtその他の非課税分1, _
              txtその他の非課税分2, _
              txtその他の非課税分3, _
              txtその他の非課税分4, _
              txtその他の非課税分5, _
              txtその他の非課税分6, _
              txtその他の非課税分7, _
              txtその他の非課税分8, _
              txtその他の非課税分9, _
              txtその他の非課税分10}

        '総支給額テキストボックス用に変数「Txt_総支給額」を宣言する
        Dim Txt_総支給額() As TextBox = _
             {txt総支給額1, _
              txt総支給額2, _
              txt総支給額3, _
              txt総支給額4, _
              txt総支給額5, _
              txt総支給額6, _
              txt総支給額7, _
              txt総支給額8, _
              txt総支給額9, _
              txt総支給額10}

        '健康保険料テキストボックス用に変数「Txt_健康保険料」を宣言する
        Dim Txt_健康保険料() As TextBox = _
             {txt健康保険料1, _
              txt健康保険料2, _
              txt健康保険料3, _
              txt健康保険料4, _
              txt健康保険料5, _
              txt健康保険料6, _
              txt健康保険料7, _
              txt健康保険料8, _
              txt健康保険料9, _
              txt健康保険料10}

        '介護保険料テキストボックス用に変数「Txt_介護保険料」を宣言する
        Dim Txt_介護保険料() As TextBox = _
             {txt介護保険料1, _
              txt介護保険料2, _
              txt介護保険料3, _
              txt介護保険料4, _
              txt介護保険料5, _
              txt介護保険料6, _
              txt介護保険料7, _
              txt介護保険料8, _
              txt介護保険料9, _
              txt介護保険料10}

        '厚生年金保険料テキストボックス用に変数「Txt_厚生年金保険料」を宣言する
        Dim Txt_厚生年金保険料() As TextBox = _
             {txt厚生年金保険料1, _
              txt厚生年金保険料2, _
              txt厚生年金保険料3, _
              txt厚生年金保険料4, _
              txt厚生年金保険料5, _
              txt厚生年金保険料6, _
              txt厚生年金保険料7, _
              txt厚生年金保険料8, _
              txt厚生年金保険料9, _
              txt厚生年金保険料10}

        '雇用保険料テキストボックス用に変数「Txt_雇用保険料」を宣言する
        Dim Txt_雇用保険料() As TextBox = _
             {txt雇用保険料1, _
              txt雇用保険料2, _
              txt雇用保険料3, _
              txt雇用保険料4, _
              txt雇用保険料5, _
              txt雇用保険料6, _
              txt雇用保険料7, _
              txt雇用保険料8, _
              txt雇用保険料9, _
              txt雇用保険料10}

        '社会保険料調整額テキストボックス用に変数「Txt_社会保険料調整額」を宣言する
        Dim Txt_社会保険料調整額() As TextBox = _
             {txt社会保険料調整額1, _
              txt社会保険料調整額2, _
              txt社会保険料調整額3, _
              txt社会保険料調整額4, _
              txt社会保険料調整額5, _
              txt社会保険料調整額6, _
              txt社会保険料調整額7, _
              txt社会保険料調整額8, _
              txt社会保険料調整額9, _
              txt社会保険料調整額10}

        '社会保険料控除額の合計テキストボックス用に変数「Txt_社会保険料控除額の合計」を宣言する
        Dim Txt_社会保険料控除額の合計() As TextBox = _
             {txt社会保険料控除額の合計1, _
              txt社会保険料控除額の合計2, _
              txt社会保険料控除額の合計3, _
              txt社会保険料控除額の合計4, _
              txt社会保険料控除額の合計5, _
              txt社会保険料控除額の合計6, _
              txt社会保険料控除額の合計7, _
              txt社会保険料控除額の合計8, _
              txt社会保険料控除額の合計9, _
              txt社会保険料控除額の合計10}

        '課税対象額テキストボックス用に変数「Txt_課税対象額」を宣言する
        Dim Txt_課税対象額() As TextBox = _
             {txt課税対象額1, _
              txt課税対象額2, _
              txt課税対象額3, _
              txt課税対象額4, _
              txt課税対象額5, _
              txt課税対象額6, _
              txt課税対象額7, _
              txt課税対象額8, _
              txt課税対象額9, _
              txt課税対象額10}

        '源泉所得税テキストボックス用に変数「Txt_源泉所得税」を宣言する
        Dim Txt_源泉所得税() As TextBox = _
             {txt源泉所得税1, _
              txt源泉所得税2, _
              txt源泉所得税3, _
              txt源泉所得税4, _
              txt源泉所得税5, _
              txt源泉所得税6, _
              txt源泉所得税7, _
              txt源泉所得税8, _
              txt源泉所得税9, _
              txt源泉所得税10}

        '住民税テキストボックス用に変数「Txt_住民税」を宣言する
        Dim Txt_住民税() As TextBox = _
             {txt住民税1, _
              txt住民税2, _
              txt住民税3, _
              txt住民税4, _
              txt住民税5, _
              txt住民税6, _
              txt住民税7, _
              txt住民税8, _
              txt住民税9, _
              txt住民税10}

        '税金等控除額の合計テキストボックス用に変数「Txt_税金等控除額の合計」を宣言する
        Dim Txt_税金等控除額の合計() As TextBox = _
             {txt税金等控除額の合計1, _
              txt税金等控除額の合計2, _
              txt税金等控除額の合計3, _
              txt税金等控除額の合計4, _
              txt税金等控除額の合計5, _
              txt税金等控除額の合計6, _
              txt税金等控除額の合計7, _
              txt税金等控除額の合計8, _
              txt税金等控除額の合計9, _
              txt税金等控除額の合計10}

        '総控除額テキストボックス用に変数「Txt_総控除額」を宣言する
        Dim Txt_総控除額() As TextBox = _
             {txt総控除額1, _
              txt総控除額2, _
              txt総控除額3, _
              txt総控除額4, _
              txt総控除額5, _
              txt総控除額6, _
              txt総控除額7, _
              txt総控除額8, _
              txt総控除額9, _
              txt総控除額10}

        '税還付テキストボックス用に変数「Txt_税還付」を宣言する
        Dim Txt_税還付() As TextBox = _
             {txt税還付1, _
              txt税還付2, _
              txt税還付3, _
              txt税還付4, _
              txt税還付5, _
              txt税還付6, _
              txt税還付7, _
              txt税還付8, _
              txt税還付9, _
              txt税還付10}

        '年末調整不足額テキストボックス用に変数「Txt_年末調整不足額」を宣言する
        Dim Txt_年末調整不足額() As TextBox = _
             {txt年末調整不足額1, _
              txt年末調整不足額2, _
              txt年末調整不足額3, _
              txt年末調整不足額4, _
              txt年末調整不足額5, _
              txt年末調整不足額6, _
              txt年末調整不足額7, _
              txt年末調整不足額8, _
              txt年末調整不足額9, _
              txt年末調整不足額10}

        '差引支給額テキストボックス用に変数「Txt_差引支給額」を宣言する
        Dim Txt_差引支給額() As TextBox = _
             {txt差引支給額1, _
              txt差引支給額2, _
              txt差引支給額3, _
              txt差引支給額4, _
              txt差引支給額5, _
              txt差引支給額6, _
              txt差引支給額7, _
              txt差引支給額8, _
              txt差引支給額9, _
              txt差引支給額10}

        '------------------------------------------------------------------------------------------
        'テキストボックスに取得したデータを反映する処理

        '前回の表示で入れたカンマを取り除く（Val はカンマの前までしか読まないため）
        For Each 列 As TextBox() In {Txt_前月の課税対象額, Txt_賞与額, Txt_賞与及び諸手当の合計, Txt_その他の非課税分, Txt_総支給額, Txt_健康保険料, Txt_介護保険料, Txt_厚生年金保険料, Txt_雇用保険料, Txt_社会保険料調整額, Txt_社会保険料控除額の合計, Txt_課税対象額, Txt_源泉所得税, Txt_住民税, Txt_税金等控除額の合計, Txt_総控除額, Txt_税還付, Txt_年末調整不足額, Txt_差引支給額}
            ' Nineteen amount columns of ten boxes each are stripped here. The name boxes, the
            ' dependants boxes, the rate boxes and the check boxes are left alone, because no code
            ' in this method writes separators into them. The strip runs before both loops and
            ' does not depend on the row count. So when the month has no bonus rows, every amount
            ' box still ends up as plain digits, even though the formatting loop below never runs.
            For Each 欄 As TextBox In 列
                欄.Text = Replace(欄.Text, ",", "")
            Next
        Next

        ' The loop variable only counts passes. The body reads the ten boxes of each column
        ' directly by their names and never reads dtSh. In each check box count, + binds tighter
        ' than &, so the ten IIf values are added before the label is joined on. With three boxes
        ' ticked the text becomes "加入： 3", and with none it becomes "加入： 0". The dependants total
        ' is a plain Val sum, so "2", "1" and eight blank boxes give 3.
        For i = 0 To dtSh.Rows.Count - 1
#Region "各統計値を表示する処理"
            '健康保険厚生年金保険被保険者資格取得届の加入合計を表示する処理
            txt健康保険厚生年金加入合計.Text = _
                "加入： " & IIf(chk健康保険厚生年金加入1.Checked, 1, 0) + _
                IIf(chk健康保険厚生年金加入2.Checked, 1, 0) + _
                IIf(chk健康保険厚生年金加入3.Checked, 1, 0) + _
                IIf(chk健康保険厚生年金加入4.Checked, 1, 0) + _
                IIf(chk健康保険厚生年金加入5.Checked, 1, 0) + _
                IIf(chk健康保険厚生年金加入6.Checked, 1, 0) + _
                IIf(chk健康保険厚生年金加入7.Checked, 1, 0) + _
                IIf(chk健康保険厚生年金加入8.Checked, 1, 0) + _
                IIf(chk健康保険厚生年金加入9.Checked, 1, 0) + _
                IIf(chk健康保険厚生年金加入10.Checked, 1, 0)

            '介護保険に該当するの合計を表示する処理
            txt介護保険該当合計.Text = _
                "加入： " & IIf(chk介護保険該当1.Checked, 1, 0) + _
                IIf(chk介護保険該当2.Checked, 1, 0) + _
                IIf(chk介護保険該当3.Checked, 1, 0) + _
                IIf(chk介護保険該当4.Checked, 1, 0) + _
                IIf(chk介護保険該当5.Checked, 1, 0) + _
                IIf(chk介護保険該当6.Checked, 1, 0) + _
                IIf(chk介護保険該当7.Checked, 1, 0) + _
                IIf(chk介護保険該当8.Checked, 1, 0) + _
                IIf(chk介護保険該当9.Checked, 1, 0) + _
                IIf(chk介護保険該当10.Checked, 1, 0)

            '雇用保険に加入するの合計を表示する処理
            txt雇用保険に加入合計.Text = _
                "加入： " & IIf(chk雇用保険に加入1.Checked, 1, 0) + _
                IIf(chk雇用保険に加入2.Checked, 1, 0) + _
                IIf(chk雇用保険に加入3.Checked, 1, 0) + _
                IIf(chk雇用保険に加入4.Checked, 1, 0) + _
                IIf(chk雇用保険に加入5.Checked, 1, 0) + _
                IIf(chk雇用保険に加入6.Checked, 1, 0) + _
                IIf(chk雇用保険に加入7.Checked, 1, 0) + _
                IIf(chk雇用保険に加入8.Checked, 1, 0) + _
                IIf(chk雇用保険に加入9.Checked, 1, 0) + _
                IIf(chk雇用保険に加入10.Checked, 1, 0)

            '扶養家族数の合計を表示する処理
            txt扶養家族数合計.Text = _
                Val(txt扶養家族数1.Text) + _
                Val(txt扶養家族数2.Text) + _
                Val(txt扶養家族数3.Text) + _
                Val(txt扶養家族数4.Text) + _
                Val(txt扶養家族数5.Text) + _
                Val(txt扶養家族数6.Text) + _
                Val(txt扶養家族数7.Text) + _
                Val(txt扶養家族数8.Text) + _
                Val(txt扶養家族数9.Text) + _
                Val(txt扶養家族数10.Text)

            '前月の課税対象額の合計を表示する処理
            txt前月の課税対象額合計.Text = _
                Val(txt前月の課税対象額1.Text) + _
                Val(txt前月の課税対象額2.Text) + _
                Val(txt前月の課税対象額3.Text) + _
                Val(txt前月の課税対象額4.Text) + _
                Val(txt前月の課税対象額5.Text) + _
                Val(txt前月の課税対象額6.Text) + _
                Val(txt前月の課税対象額7.Text) + _
                Val(txt前月の課税対象額8.Text) + _
                Val(txt前月の課税対象額9.Text) + _
                Val(txt前月の課税対象額10.Text)

            '賞与額の合計額を表示する処理
            txt賞与額合計.Text = _
                Val(txt賞与額1.Text) + _
                Val(txt賞与額2.Text) + _
                Val(txt賞与額3.Text) + _
                Val(txt賞与額4.Text) + _
                Val(txt賞与額5.Text) + _
                Val(txt賞与額6.Text) + _
                Val(txt賞与額7.Text) + _
                Val(txt賞与額8.Text) + _
                Val(txt賞与額9.Text) + _
                Val(txt賞与額10.Text)

            '賞与及び諸手当の合計の合計を表示する処理
            txt賞与及び諸手当の合計の合計.Text = _
                Val(txt賞与及び諸手当の合計1.Text) + _
                Val(txt賞与及び諸手当の合計2.Text) + _
                Val(txt賞与及び諸手当の合計3.Text) + _
                Val(txt賞与及び諸手当の合計4.Text) + _
                Val(txt賞与及び諸手当の合計5.Text) + _
                Val(txt賞与及び諸手当の合計6.Text) + _
                Val(txt賞与及び諸手当の合計7.Text) + _
                Val(txt賞与及び諸手当の合計8.Text) + _
                Val(txt賞与及び諸手当の合計9.Text) + _
                Val(txt賞与及び諸手当の合計10.Text)

            '非課税分の合計を表示する処理
            txtその他の非課税分合計.Text = _
                Val(txtその他の非課税分1.Text) + _
                Val(txtその他の非課税分2.Text) + _
                Val(txtその他の非課税分3.Text) + _
                Val(txtその他の非課税分4.Text) + _
                Val(txtその他の非課税分5.Text) + _
                Val(txtその他の非課税分6.Text) + _
                Val(txtその他の非課税分7.Text) + _
                Val(txtその他の非課税分8.Text) + _
                Val(txtその他の非課税分9.Text) + _
                Val(txtその他の非課税分10.Text)

            '総支給額の合計を表示する処理
            txt総支給額合計.Text = _
                Val(txt総支給額1.Text) + _
                Val(txt総支給額2.Text) + _
                Val(txt総支給額3.Text) + _
                Val(txt総支給額4.Text) + _
                Val(txt総支給額5.Text) + _
                Val(txt総支給額6.Text) + _
                Val(txt総支給額7.Text) + _
                Val(txt総支給額8.Text) + _
                Val(txt総支給額9.Text) + _
                Val(txt総支給額10.Text)

            '健康保険料の合計を表示する処理
            txt健康保険料合計.Text = _
                Val(txt健康保険料1.Text) + _
                Val(txt健康保険料2.Text) + _
                Val(txt健康保険料3.Text) + _
                Val(txt健康保険料4.Text) + _
                Val(txt健康保険料5.Text) + _
                Val(txt健康保険料6.Text) + _
                Val(txt健康保険料7.Text) + _
                Val(txt健康保険料8.Text) + _
                Val(txt健康保険料9.Text) + _
                Val(txt健康保険料10.Text)

            '厚生年金保険料の合計を表示する処理
            txt厚生年金保険料合計.Text = _
                Val(txt厚生年金保険料1.Text) + _
                Val(txt厚生年金保険料2.Text) + _
                Val(txt厚生年金保険料3.Text) + _
                Val(txt厚生年金保険料4.Text) + _
                Val(txt厚生年金保険料5.Text) + _
                Val(txt厚生年金保険料6.Text) + _
                Val(txt厚生年金保険料7.Text) + _
                Val(txt厚生年金保険料8.Text) + _
                Val(txt厚生年金保険料9.Text) + _
                Val(txt厚生年金保険料10.Text)


            '雇用保険料の合計を表示する処理
            txt雇用保険料合計.Text = _
                Val(txt雇用保険料1.Text) + _
                Val(txt雇用保険料2.Text) + _
                Val(txt雇用保険料3.Text) + _
                Val(txt雇用保険料4.Text) + _
                Val(txt雇用保険料5.Text) + _
                Val(txt雇用保険料6.Text) + _
                Val(txt雇用保険料7.Text) + _
                Val(txt雇用保険料8.Text) + _
                Val(txt雇用保険料9.Text) + _
                Val(txt雇用保険料10.Text)


            '社会保険料調整額の合計を表示する処理
            txt社会保険料調整額合計.Text = _
                Val(txt社会保険料調整額1.Text) + _
                Val(txt社会保険料調整額2.Text) + _
                Val(txt社会保険料調整額3.Text) + _
                Val(txt社会保険料調整額4.Text) + _
                Val(txt社会保険料調整額5.Text) + _
                Val(txt社会保険料調整額6.Text) + _
                Val(txt社会保険料調整額7.Text) + _
                Val(txt社会保険料調整額8.Text) + _
                Val(txt社会保険料調整額9.Text) + _
                Val(txt社会保険料調整額10.Text)

            '社会保険料控除額の合計の合計を表示する処理
            txt社会保険料控除額の合計の合計.Text = _
                Val(txt社会保険料控除額の合計1.Text) + _
                Val(txt社会保険料控除額の合計2.Text) + _
                Val(txt社会保険料控除額の合計3.Text) + _
                Val(txt社会保険料控除額の合計4.Text) + _
                Val(txt社会保険料控除額の合計5.Text) + _
                Val(txt社会保険料控除額の合計6.Text) + _
                Val(txt社会保険料控除額の合計7.Text) + _
                Val(txt社会保険料控除額の合計8.Text) + _
                Val(txt社会保険料控除額の合計9.Text) + _
                Val(txt社会保険料控除額の合計10.Text)

            '課税対象額の合計を表示する処理
            txt課税対象額合計.Text = _
                Val(txt課税対象額1.Text) + _
                Val(txt課税対象額2.Text) + _
                Val(txt課税対象額3.Text) + _
                Val(txt課税対象額4.Text) + _
                Val(txt課税対象額5.Text) + _
                Val(txt課税対象額6.Text) + _
                Val(txt課税対象額7.Text) + _
                Val(txt課税対象額8.Text) + _
                Val(txt課税対象額9.Text) + _
                Val(txt課税対象額10.Text)

            '源泉所得税の合計を表示する処理
            txt源泉所得税合計.Text = _
                Val(txt源泉所得税1.Text) + _
                Val(txt源泉所得税2.Text) + _
                Val(txt源泉所得税3.Text) + _
                Val(txt源泉所得税4.Text) + _
                Val(txt源泉所得税5.Text) + _
                Val(txt源泉所得税6.Text) + _
                Val(txt源泉所得税7.Text) + _
                Val(txt源泉所得税8.Text) + _
                Val(txt源泉所得税9.Text) + _
                Val(txt源泉所得税10.Text)

            '住民税の合計を表示する処理
            txt住民税合計.Text = _
                Val(txt住民税1.Text) + _
                Val(txt住民税2.Text) + _
                Val(txt住民税3.Text) + _
                Val(txt住民税4.Text) + _
                Val(txt住民税5.Text) + _
                Val(txt住民税6.Text) + _
                Val(txt住民税7.Text) + _
                Val(txt住民税8.Text) + _
                Val(txt住民税9.Text) + _
                Val(txt住民税10.Text)

            '税金等控除額の合計の合計を表示する処理
            txt税金等控除額の合計の合計.Text = _
                Val(txt税金等控除額の合計1.Text) + _
                Val(txt税金等控除額の合計2.Text) + _
                Val(txt税金等控除額の合計3.Text) + _
                Val(txt税金等控除額の合計4.Text) + _
                Val(txt税金等控除額の合計5.Text) + _
                Val(txt税金等控除額の合計6.Text) + _
                Val(txt税金等控除額の合計7.Text) + _
                Val(txt税金等控除額の合計8.Text) + _
                Val(txt税金等控除額の合計9.Text) + _
                Val(txt税金等控除額の合計10.Text)

            '総控除額の合計を表示する処理
            txt総控除額合計.Text = _
                Val(txt総控除額1.Text) + _
                Val(txt総控除額2.Text) + _
                Val(txt総控除額3.Text) + _
                Val(txt総控除額4.Text) + _
                Val(txt総控除額5.Text) + _
                Val(txt総控除額6.Text) + _
                Val(txt総控除額7.Text) + _
                Val(txt総控除額8.Text) + _
                Val(txt総控除額9.Text) + _
                Val(txt総控除額10.Text)

            '税還付の合計を表示する処理
            txt税還付合計.Text = _
                Val(txt税還付1.Text) + _
                Val(txt税還付2.Text) + _
                Val(txt税還付3.Text) + _
                Val(txt税還付4.Text) + _
                Val(txt税還付5.Text) + _
                Val(txt税還付6.Text) + _
                Val(txt税還付7.Text) + _
                Val(txt税還付8.Text) + _
                Val(txt税還付9.Text) + _
                Val(txt税還付10.Text)

            '年末調整不足額の合計を表示する処理
            txt年末調整不足額合計.Text = _
                Val(txt年末調整不足額1.Text) + _
                Val(txt年末調整不足額2.Text) + _
                Val(txt年末調整不足額3.Text) + _
                Val(txt年末調整不足額4.Text) + _
                Val(txt年末調整不足額5.Text) + _
                Val(txt年末調整不足額6.Text) + _
                Val(txt年末調整不足額7.Text) + _
                Val(txt年末調整不足額8.Text) + _
                Val(txt年末調整不足額9.Text) + _
                Val(txt年末調整不足額10.Text)

            '差引支給額の合計を表示する処理
            txt差引支給額合計.Text = _
                Val(txt差引支給額1.Text) + _
                Val(txt差引支給額2.Text) + _
                Val(txt差引支給額3.Text) + _
                Val(txt差引支給額4.Text) + _
                Val(txt差引支給額5.Text) + _
                Val(txt差引支給額6.Text) + _
                Val(txt差引支給額7.Text) + _
                Val(txt差引支給額8.Text) + _
                Val(txt差引支給額9.Text) + _
                Val(txt差引支給額10.Text)

            'テキストを変数に代入する処理
            Dim 扶養家族数合計 As Decimal = txt扶養家族数合計.Text
            ' Val treats a blank box as 0 and stops at the first character it cannot read, so
            ' "abc" adds 0 and "1,500" adds only 1. Each sum reaches its total box as plain digits
            ' and is read back here by implicit conversion to Decimal, before the separators are
            ' added below. Every pass of this loop rebuilds the same totals from all ten rows, so
            ' the result does not depend on how many bonus rows there are. When the month has no
            ' bonus rows, the loop body never runs and the total boxes keep whatever text they
            ' had.
            Dim 前月の課税対象額 As Decimal = txt前月の課税対象額合計.Text
            ' Just above, the total box was filled with the Double sum of the ten Val results, so
            ' its text is digits only and converts to Decimal without a separator in the way. For
            ' bonuses of 300000 and 250000 with eight blank boxes, the box reads "550000", this
            ' variable holds 550000, and the box later shows "550,000".
            Dim 賞与額 As Decimal = txt賞与額合計.Text
            ' This total adds the ten boxes of the bonus-and-allowances column as they stand. It
            ' is not derived from the bonus total or from any other column, so it matches them
            ' only as far as each row's box already does.
            Dim 賞与及び諸手当の合計 As Decimal = txt賞与及び諸手当の合計の合計.Text
            Dim その他の非課税分 As Decimal = txtその他の非課税分合計.Text
            ' Gross pay is summed column by column from its ten row boxes. It is not rebuilt from
            ' the bonus, allowance and non-taxable totals read just above, so those three figures
            ' and this one are independent sums.
            Dim 総支給額 As Decimal = txt総支給額合計.Text
            Dim 健康保険料 As Decimal = txt健康保険料合計.Text
            Dim 厚生年金保険料 As Decimal = txt厚生年金保険料合計.Text
            Dim 雇用保険料 As Decimal = txt雇用保険料合計.Text
            Dim 社会保険料調整額 As Decimal = txt社会保険料調整額合計.Text
            ' The social insurance deduction total is the sum of its own ten boxes. It is not
            ' recomputed from the health, pension, employment and adjustment totals. Changing one
            ' of those boxes without changing this column therefore leaves the two figures apart.
            Dim 社会保険料控除額の合計 As Decimal = txt社会保険料控除額の合計の合計.Text
            Dim 課税対象額 As Decimal = txt課税対象額合計.Text
            ' Withholding tax is summed as stored in each box. Nothing in this method applies the
            ' rate held in the 課税対象額に対する所得税率 boxes, which are neither stripped, summed nor
            ' formatted here.
            Dim 源泉所得税 As Decimal = txt源泉所得税合計.Text
            Dim 住民税 As Decimal = txt住民税合計.Text
            Dim 税金等控除額の合計 As Decimal = txt税金等控除額の合計の合計.Text
            ' Total deductions are a column sum as well. They are independent of the social
            ' insurance subtotal and the tax subtotal read above, which are themselves column
            ' sums.
            Dim 総控除額 As Decimal = txt総控除額合計.Text
            ' Refund and shortfall are separate columns with separate totals, and nothing here
            ' offsets one against the other. A refund of 5000 and a shortfall of 2000 therefore
            ' show as two totals, "5,000" and "2,000".
            Dim 税還付 As Decimal = txt税還付合計.Text
            Dim 年末調整不足額 As Decimal = txt年末調整不足額合計.Text
            ' The conversion reads the text of a Double, so fractions survive it. A lone box
            ' holding "1000.4" gives the total text "1000.4" and the Decimal 1000.4 here. It is
            ' rounded only when the format below writes it back as "1,000".
            Dim 差引支給額 As Decimal = txt差引支給額合計.Text

            'テキストボックスに統計値を入れる処理
            txt扶養家族数合計.Text = 扶養家族数合計.ToString("#,##0")
            ' "#,##0" adds the group separator and rounds away the fraction, so 1234567 shows as
            ' "1,234,567", 1234.6 as "1,235" and 0 as "0". The comma text left by the previous
            ' pass is never read back, because each pass overwrites these boxes with plain sums
            ' before the conversions above read them.
            txt前月の課税対象額合計.Text = 前月の課税対象額.ToString("#,##0")
            ' Each total is formatted from the Decimal read above, not from its box. No later line
            ' in the same pass reads a total box back, so the order of these writes does not
            ' matter. The separator comes from the current culture's number format.
            txt賞与額合計.Text = 賞与額.ToString("#,##0")
            txt賞与及び諸手当の合計の合計.Text = 賞与及び諸手当の合計.ToString("#,##0")
            txtその他の非課税分合計.Text = その他の非課税分.ToString("#,##0")
            ' The total boxes are not in the list that is stripped at the top of the method. While
            ' there are rows they do not need to be, because every pass rewrites them with plain
            ' sums from the row boxes before they are read.
            txt総支給額合計.Text = 総支給額.ToString("#,##0")
            txt健康保険料合計.Text = 健康保険料.ToString("#,##0")
            txt厚生年金保険料合計.Text = 厚生年金保険料.ToString("#,##0")
            txt雇用保険料合計.Text = 雇用保険料.ToString("#,##0")
            txt社会保険料調整額合計.Text = 社会保険料調整額.ToString("#,##0")
            ' The social insurance deduction total box keeps the formatted text until the next
            ' pass, or until the next call rewrites it. Any other code that reads it with Val
            ' would get only the digits before the first comma.
            txt社会保険料控除額の合計の合計.Text = 社会保険料控除額の合計.ToString("#,##0")
            txt課税対象額合計.Text = 課税対象額.ToString("#,##0")
            txt源泉所得税合計.Text = 源泉所得税.ToString("#,##0")
            txt住民税合計.Text = 住民税.ToString("#,##0")
            txt税金等控除額の合計の合計.Text = 税金等控除額の合計.ToString("#,##0")
            ' Formatting happens on every pass, not once after the loop. With four bonus rows
            ' these boxes are written four times with the same text, and with one row they are
            ' written once.
            txt総控除額合計.Text = 総控除額.ToString("#,##0")
            txt税還付合計.Text = 税還付.ToString("#,##0")
            ' The shortfall total is formatted the same way as the refund total above it. Each of
            ' these two boxes holds only its own column's sum, never a net of the two.
            txt年末調整不足額合計.Text = 年末調整不足額.ToString("#,##0")
            ' The net total is the sum of the ten net boxes. It is not recomputed here as 総支給額
            ' minus 総控除額, so it agrees with those two totals only when every row already does.
            txt差引支給額合計.Text = 差引支給額.ToString("#,##0")

#End Region
        Next

        '賞与一覧表へ各データを表示する処理

        For i = 0 To Math.Min(dtSh.Rows.Count, 10) - 1

            'テキストを変数に代入する処理
            Dim 前月の課税対象額 As Decimal = Val(Txt_前月の課税対象額(i).Text)
            ' i selects the same position in every box array, and each array has ten entries, so
            ' at most ten rows are formatted. Boxes at positions from the row count up to 9 keep
            ' their text as it was, without separators.
            Dim 賞与 As Decimal = Val(Txt_賞与額(i).Text)
            ' Every value in this block is read from row i's boxes before any of them is written.
            ' So the writes below always start from the plain text left by the strip at the top,
            ' whatever order they come in.
            Dim 賞与及び諸手当の合計 As Decimal = Val(Txt_賞与及び諸手当の合計(i).Text)
            Dim その他に非課税 As Decimal = Val(Txt_その他の非課税分(i).Text)
            ' The row boxes are refilled from their own text, not from dtSh, so this loop changes
            ' only how a number looks. A box holding "45000" becomes "45,000" and keeps the value
            ' 45000.
            Dim 健康保険料 As Decimal = Val(Txt_健康保険料(i).Text)
            ' 介護保険料 has no total box in the block above. Here each row's value is only
            ' reformatted, and it is not added into the health insurance total or any other total.
            Dim 介護保険料 As Decimal = Val(Txt_介護保険料(i).Text)
            Dim 諸手当 As Decimal = Val(Txt_賞与及び諸手当の合計(i).Text)
            Dim 総支給額 As Decimal = Val(Txt_総支給額(i).Text)
            ' Text that Val cannot read turns into 0 and is written back as "0". A pension box
            ' holding "abc" at a position below the row count therefore shows "0" after this call.
            Dim 厚生年金保険料 As Decimal = Val(Txt_厚生年金保険料(i).Text)
            Dim 雇用保険料 As Decimal = Val(Txt_雇用保険料(i).Text)
            ' 社会保険料 holds the value of the adjustment box 社会保険料調整額 and is written back to that
            ' same box below, so the adjustment keeps its own column.
            Dim 社会保険料 As Decimal = Val(Txt_社会保険料調整額(i).Text)
            ' The row loop does nothing when the month has no bonus rows, because Math.Min gives 0
            ' and the range runs from 0 to -1. With 14 rows the bound is still 10, so the last
            ' position formatted is 9.
            Dim 社会保険料控除額の合計 As Decimal = Val(Txt_社会保険料控除額の合計(i).Text)
            Dim 課税対象額 As Decimal = Val(Txt_課税対象額(i).Text)
            Dim 源泉所得税 As Decimal = Val(Txt_源泉所得税(i).Text)
            Dim 住民税 As Decimal = Val(Txt_住民税(i).Text)
            ' 税金 carries the row's tax-deductions subtotal. It is read from the 税金等控除額の合計 array
            ' and written back to the same array, at the same index, further down.
            Dim 税金 As Decimal = Val(Txt_税金等控除額の合計(i).Text)
            Dim 総控除額 As Decimal = Val(Txt_総控除額(i).Text)
            Dim 税還付 As Decimal = Val(Txt_税還付(i).Text)
            Dim 年末調整不足額 As Decimal = Val(Txt_年末調整不足額(i).Text)
            ' The net amount for the row is reformatted exactly as read. It is not rebuilt from
            ' the row's gross pay and total deductions, so the digits shown are those the box
            ' already held.
            Dim 差引支給額 As Decimal = Val(Txt_差引支給額(i).Text)

            '各金額の概要欄の表示形式を設定する処理
            Txt_前月の課税対象額(i).Text = 前月の課税対象額.ToString("#,##0")
            ' After this pass the per-row boxes hold text with separators, and Val reads only up
            ' to the first comma, so "12,000" would be read back as 12. This is why the totals
            ' loop above must run first, while every box still holds plain digits.
            Txt_賞与額(i).Text = 賞与.ToString("#,##0")
            ' Each write goes back to the box the value came from, at the same index, so no row
            ' takes another row's value. Only the text form of each number changes.
            Txt_賞与及び諸手当の合計(i).Text = 賞与及び諸手当の合計.ToString("#,##0")
            Txt_その他の非課税分(i).Text = その他に非課税.ToString("#,##0")
            Txt_健康保険料(i).Text = 健康保険料.ToString("#,##0")
            Txt_介護保険料(i).Text = 介護保険料.ToString("#,##0")
            Txt_賞与及び諸手当の合計(i).Text = 諸手当.ToString("#,##0")
            ' Gross pay is only reformatted. Changing a component box does not update it, because
            ' nothing in this loop adds the components together.
            Txt_総支給額(i).Text = 総支給額.ToString("#,##0")
            Txt_厚生年金保険料(i).Text = 厚生年金保険料.ToString("#,##0")
            Txt_雇用保険料(i).Text = 雇用保険料.ToString("#,##0")
            ' A negative value keeps its sign through the format, so -1500 shows as "-1,500". The
            ' next call strips this to "-1500", which Val reads back as -1500.
            Txt_社会保険料調整額(i).Text = 社会保険料.ToString("#,##0")
            Txt_社会保険料控除額の合計(i).Text = 社会保険料控除額の合計.ToString("#,##0")
            Txt_課税対象額(i).Text = 課税対象額.ToString("#,##0")
            Txt_源泉所得税(i).Text = 源泉所得税.ToString("#,##0")
            Txt_住民税(i).Text = 住民税.ToString("#,##0")
            ' The tax subtotal is formatted without reference to the withholding tax and resident
            ' tax boxes formatted just before it. Each column is handled on its own.
            Txt_税金等控除額の合計(i).Text = 税金.ToString("#,##0")
            Txt_総控除額(i).Text = 総控除額.ToString("#,##0")
            ' An empty box is read by Val as 0 and written back as "0", not left blank. After this
            ' call, every amount box at a position below the row count therefore shows a number,
            ' even if it was empty before.
            Txt_税還付(i).Text = 税還付.ToString("#,##0")
            Txt_年末調整不足額(i).Text = 年末調整不足額.ToString("#,##0")
            ' This is the last write for the row. The strip at the top of the next call returns
            ' these boxes to plain digits, so repeated calls keep the same values: "1,234" becomes
            ' "1234", Val reads 1234, and this line writes "1,234" again.
            Txt_差引支給額(i).Text = 差引支給額.ToString("#,##0")
        Next
#End Region
    End Sub

#End Region

End Class
