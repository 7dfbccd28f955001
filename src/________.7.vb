' Writes an editable grid of per-employee pay and insurance settings back to the 基本データ table. The
' grid holds ten rows of text boxes for each column, and pressing Enter in a wired box calls 保存
' and then RefreshData. 保存 reloads 基本データ joined with サービス実施者 in WoID order and gathers each
' column's boxes into ten-slot arrays. It then issues one UPDATE per visible row, keyed by the
' WoID of the matching table row. Saving only lands on the right records if the grid shows the
' page that starts at the offset from 表示中の先頭, in that same WoID order.
Imports System.Data
Imports System.Data.OleDb

Partial Public Class 基本データ一覧表
    Inherits System.Windows.Forms.Form

    '■■■グローバル変数の宣言■■■
    'ヘルプファイル名の変数
    Dim helpFileName As String
    Dim SW As Boolean

    ''' <summary>
    ''' Each column of boxes has a letter or kana prefix and rows run 1 to 10. 保存 pairs row n with
    ''' the nth record of the checked page in the WoID-ordered query, so the grid must be filled in
    ''' that same order.
    ''' </summary>
    Friend WithEvents txtイ10 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' These are the row-10 boxes of the remaining columns. 保存 puts each one at index 9 of its
    ''' column array, so each maps to the tenth record of the page.
    ''' </summary>
    Friend WithEvents txtロ10 As System.Windows.Forms.TextBox
    Friend WithEvents txtハ10 As System.Windows.Forms.TextBox
    Friend WithEvents txtニ10 As System.Windows.Forms.TextBox
    Friend WithEvents txtホ10 As System.Windows.Forms.TextBox
    Friend WithEvents txtヘ10 As System.Windows.Forms.TextBox
    Friend WithEvents txtト10 As System.Windows.Forms.TextBox
    Friend WithEvents txtチ10 As System.Windows.Forms.TextBox
    Friend WithEvents txtリ10 As System.Windows.Forms.TextBox
    Friend WithEvents txtA10 As System.Windows.Forms.TextBox
    Friend WithEvents txtB10 As System.Windows.Forms.TextBox
    Friend WithEvents txtC10 As System.Windows.Forms.TextBox
    Friend WithEvents txtD10 As System.Windows.Forms.TextBox
    Friend WithEvents txtE10 As System.Windows.Forms.TextBox
    Friend WithEvents txtF10 As System.Windows.Forms.TextBox
    Friend WithEvents txtG10 As System.Windows.Forms.TextBox

    ''' <summary>
    ''' One handler serves many boxes. Enter in any of them saves the whole visible page, not only
    ''' the edited row, because 保存 rewrites every displayed row from its boxes. 保存 runs before
    ''' RefreshData, so the values written are the ones in the boxes at the moment of the keypress.
    ''' </summary>
    Private Sub txtF10_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtF10.KeyDown,
        txtA1.KeyDown, txtA2.KeyDown, txtA3.KeyDown, txtA4.KeyDown, txtA5.KeyDown, txtA6.KeyDown, txtA7.KeyDown, txtA8.KeyDown, txtA9.KeyDown,
        txtB1.KeyDown, txtB2.KeyDown, txtB3.KeyDown, txtB4.KeyDown, txtB5.KeyDown, txtB6.KeyDown, txtB7.KeyDown, txtB8.KeyDown, txtB9.KeyDown,
        txtC1.KeyDown, txtC2.KeyDown, txtC3.KeyDown, txtC4.KeyDown, txtC5.KeyDown, txtC6.KeyDown, txtC7.KeyDown, txtC8.KeyDown, txtC9.KeyDown,
        txtD1.KeyDown, txtD2.KeyDown, txtD3.KeyDown, txtD4.KeyDown, txtD5.KeyDown, txtD6.KeyDown, txtD7.KeyDown, txtD8.KeyDown, txtD9.KeyDown,
        txtE1.KeyDown, txtE2.KeyDown, txtE3.KeyDown, txtE4.KeyDown, txtE5.KeyDown, txtE6.KeyDown, txtE7.KeyDown, txtE8.KeyDown, txtE9.KeyDown,
        txtF1.KeyDown, txtF2.KeyDown, txtF3.KeyDown, txtF4.KeyDown, txtF5.KeyDown, txtF6.KeyDown, txtF7.KeyDown, txtF8.KeyDown, txtF9.KeyDown,
        txtイ3.KeyDown, txtイ4.KeyDown, txtイ5.KeyDown, txtイ6.KeyDown, txtイ7.KeyDown, txtイ8.KeyDown, txtイ9.KeyDown,
        txtロ1.KeyDown, txtロ2.KeyDown, txtロ3.KeyDown, txtロ4.KeyDown, txtロ5.KeyDown, txtロ6.KeyDown, txtロ7.KeyDown, txtロ8.KeyDown, txtロ9.KeyDown,
        txtハ1.KeyDown, txtハ2.KeyDown, txtハ3.KeyDown, txtハ4.KeyDown, txtハ5.KeyDown, txtハ6.KeyDown, txtハ7.KeyDown, txtハ8.KeyDown, txtハ9.KeyDown,
        txtニ1.KeyDown, txtニ2.KeyDown, txtニ3.KeyDown, txtニ4.KeyDown, txtニ5.KeyDown, txtニ6.KeyDown, txtニ7.KeyDown, txtニ8.KeyDown, txtニ9.KeyDown,
        txtホ1.KeyDown, txtホ2.KeyDown, txtホ3.KeyDown, txtホ4.KeyDown, txtホ5.KeyDown, txtホ6.KeyDown, txtホ7.KeyDown, txtホ8.KeyDown, txtホ9.KeyDown,
        txtヘ1.KeyDown, txtヘ2.KeyDown, txtヘ3.KeyDown, txtヘ4.KeyDown, txtヘ5.KeyDown, txtヘ6.KeyDown, txtヘ7.KeyDown, txtヘ8.KeyDown, txtヘ9.KeyDown,
        txtト1.KeyDown, txtト2.KeyDown, txtト3.KeyDown, txtト4.KeyDown, txtト5.KeyDown, txtト6.KeyDown, txtト7.KeyDown, txtト8.KeyDown, txtト9.KeyDown,
        txtチ1.KeyDown, txtチ2.KeyDown, txtチ3.KeyDown, txtチ4.KeyDown, txtチ5.KeyDown, txtチ6.KeyDown, txtチ7.KeyDown, txtチ8.KeyDown, txtチ9.KeyDown,
        txtリ1.KeyDown, txtリ2.KeyDown, txtリ3.KeyDown, txtリ4.KeyDown, txtリ5.KeyDown, txtリ6.KeyDown, txtリ7.KeyDown, txtリ8.KeyDown, txtリ9.KeyDown
        'Enterキーを押した場合、保存処理を実行
        If e.KeyCode = Keys.Enter Then
            Call 保存()
            Call RefreshData()
        End If
    End Sub

    ''最終手当追加
    Private Sub txtG1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtG1.KeyDown
        'Enterキーを押した場合、保存処理を実行
        If e.KeyCode = Keys.Enter Then
            Call 保存()
            Call RefreshData()
        End If
    End Sub

    ''' <summary>
    ''' This has the same Enter behavior as txtG1: it saves every visible row, then calls
    ''' RefreshData.
    ''' </summary>
    Private Sub txtG2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtG2.KeyDown
        'Enterキーを押した場合、保存処理を実行
        If e.KeyCode = Keys.Enter Then
            Call 保存()
            Call RefreshData()
        End If
    End Sub

    Private Sub txtG3_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtG3.KeyDown
        'Enterキーを押した場合、保存処理を実行
        If e.KeyCode = Keys.Enter Then
            Call 保存()
            Call RefreshData()
        End If
    End Sub

    Private Sub txtG4_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtG4.KeyDown
        'Enterキーを押した場合、保存処理を実行
        If e.KeyCode = Keys.Enter Then
            Call 保存()
            Call RefreshData()
        End If
    End Sub

    Private Sub txtG5_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtG5.KeyDown
        'Enterキーを押した場合、保存処理を実行
        If e.KeyCode = Keys.Enter Then
            Call 保存()
            Call RefreshData()
        End If
    End Sub

    Private Sub txtG6_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtG6.KeyDown
        'Enterキーを押した場合、保存処理を実行
        If e.KeyCode = Keys.Enter Then
            Call 保存()
            Call RefreshData()
        End If
    End Sub

    Private Sub txtG7_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtG7.KeyDown
        'Enterキーを押した場合、保存処理を実行
        If e.KeyCode = Keys.Enter Then
            Call 保存()
            Call RefreshData()
        End If
    End Sub

    Private Sub txtG8_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtG8.KeyDown
        'Enterキーを押した場合、保存処理を実行
        If e.KeyCode = Keys.Enter Then
            Call 保存()
            Call RefreshData()
        End If
    End Sub

    Private Sub txtG9_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtG9.KeyDown
        'Enterキーを押した場合、保存処理を実行
        If e.KeyCode = Keys.Enter Then
            Call 保存()
            Call RefreshData()
        End If
    End Sub

    Private Sub txtG10_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtG10.KeyDown
        'Enterキーを押した場合、保存処理を実行
        If e.KeyCode = Keys.Enter Then
            Call 保存()
            Call RefreshData()
        End If
    End Sub

    ''' <summary>
    ''' The database is read fresh on each call, so the WoID keys used for the updates reflect the
    ''' current contents of both tables. Only 基本データ records with a matching サービス実施者 整理番号 appear in
    ''' the inner join, so only those are counted when paging.
    ''' </summary>
    Private Sub 保存()

        '接続先の設定
        Dim cnn As OleDbConnection

        ' This connection is used only by the adapter below. Fill opens the closed connection
        ' itself and closes it again afterwards, so no Open call is needed here.
        cnn = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")

        'データベースへの接続
        '接続文字列　テーブルから読み込むものを取得、デフォルトテーブルの設定
        Dim adp As New OleDbDataAdapter("SELECT 基本データ.*, サービス実施者.氏名 FROM 基本データ INNER JOIN サービス実施者 ON 基本データ.WoID = サービス実施者.整理番号 ORDER BY WoID", cnn)

        'データセットの作成
        Dim dtsZ As New DataTable

        'データの出力
        adp.Fill(dtsZ)


        ' Each array gathers one column so that index i addresses grid row i+1. Row i must stay
        ' aligned with the page's dtsZ row, or one employee's values are written under another's WoID.
        Dim イ(9) As TextBox
        イ(0) = txtイ1
        イ(1) = txtイ2
        イ(2) = txtイ3
        イ(3) = txtイ4
        イ(4) = txtイ5
        イ(5) = txtイ6
        イ(6) = txtイ7
        イ(7) = txtイ8
        イ(8) = txtイ9
        イ(9) = txtイ10

        Dim ロ(9) As TextBox
        ロ(0) = txtロ1
        ロ(1) = txtロ2
        ロ(2) = txtロ3
        ロ(3) = txtロ4
        ロ(4) = txtロ5
        ロ(5) = txtロ6
        ロ(6) = txtロ7
        ロ(7) = txtロ8
        ロ(8) = txtロ9
        ロ(9) = txtロ10

        Dim ハ(9) As TextBox
        ハ(0) = txtハ1
        ハ(1) = txtハ2
        ハ(2) = txtハ3
        ハ(3) = txtハ4
        ハ(4) = txtハ5
        ハ(5) = txtハ6
        ハ(6) = txtハ7
        ハ(7) = txtハ8
        ハ(8) = txtハ9
        ハ(9) = txtハ10

        Dim ニ(9) As TextBox
        ニ(0) = txtニ1
        ニ(1) = txtニ2
        ニ(2) = txtニ3
        ニ(3) = txtニ4
        ニ(4) = txtニ5
        ニ(5) = txtニ6
        ニ(6) = txtニ7
        ニ(7) = txtニ8
        ニ(8) = txtニ9
        ニ(9) = txtニ10

        Dim ホ(9) As TextBox
        ホ(0) = txtホ1
        ホ(1) = txtホ2
        ホ(2) = txtホ3
        ホ(3) = txtホ4
        ホ(4) = txtホ5
        ホ(5) = txtホ6
        ホ(6) = txtホ7
        ホ(7) = txtホ8
        ホ(8) = txtホ9
        ホ(9) = txtホ10

        Dim ヘ(9) As TextBox
        ヘ(0) = txtヘ1
        ヘ(1) = txtヘ2
        ヘ(2) = txtヘ3
        ヘ(3) = txtヘ4
        ヘ(4) = txtヘ5
        ヘ(5) = txtヘ6
        ヘ(6) = txtヘ7
        ヘ(7) = txtヘ8
        ヘ(8) = txtヘ9
        ヘ(9) = txtヘ10

        Dim ト(9) As TextBox
        ト(0) = txtト1
        ト(1) = txtト2
        ト(2) = txtト3
        ト(3) = txtト4
        ト(4) = txtト5
        ト(5) = txtト6
        ト(6) = txtト7
        ト(7) = txtト8
        ト(8) = txtト9
        ト(9) = txtト10

        Dim チ(9) As TextBox
        チ(0) = txtチ1
        チ(1) = txtチ2
        チ(2) = txtチ3
        チ(3) = txtチ4
        チ(4) = txtチ5
        チ(5) = txtチ6
        チ(6) = txtチ7
        チ(7) = txtチ8
        チ(8) = txtチ9
        チ(9) = txtチ10

        Dim リ(9) As TextBox
        リ(0) = txtリ1
        リ(1) = txtリ2
        リ(2) = txtリ3
        リ(3) = txtリ4
        リ(4) = txtリ5
        リ(5) = txtリ6
        リ(6) = txtリ7
        リ(7) = txtリ8
        リ(8) = txtリ9
        リ(9) = txtリ10

        ' Columns A through G follow the same pattern. B and D are read as check marks rather than
        ' numbers when the UPDATE is built.
        Dim A(9) As TextBox
        A(0) = txtA1
        A(1) = txtA2
        A(2) = txtA3
        A(3) = txtA4
        A(4) = txtA5
        A(5) = txtA6
        A(6) = txtA7
        A(7) = txtA8
        A(8) = txtA9
        A(9) = txtA10

        Dim B(9) As TextBox
        B(0) = txtB1
        B(1) = txtB2
        B(2) = txtB3
        B(3) = txtB4
        B(4) = txtB5
        B(5) = txtB6
        B(6) = txtB7
        B(7) = txtB8
        B(8) = txtB9
        B(9) = txtB10

        Dim C(9) As TextBox
        C(0) = txtC1
        C(1) = txtC2
        C(2) = txtC3
        C(3) = txtC4
        C(4) = txtC5
        C(5) = txtC6
        C(6) = txtC7
        C(7) = txtC8
        C(8) = txtC9
        C(9) = txtC10

        Dim D(9) As TextBox
        D(0) = txtD1
        D(1) = txtD2
        D(2) = txtD3
        D(3) = txtD4
        D(4) = txtD5
        D(5) = txtD6
        D(6) = txtD7
        D(7) = txtD8
        D(8) = txtD9
        D(9) = txtD10

        Dim E(9) As TextBox
        E(0) = txtE1
        E(1) = txtE2
        E(2) = txtE3
        E(3) = txtE4
        E(4) = txtE5
        E(5) = txtE6
        E(6) = txtE7
        E(7) = txtE8
        E(8) = txtE9
        E(9) = txtE10

        Dim F(9) As TextBox
        F(0) = txtF1
        F(1) = txtF2
        F(2) = txtF3
        F(3) = txtF4
        F(4) = txtF5
        F(5) = txtF6
        F(6) = txtF7
        F(7) = txtF8
        F(8) = txtF9
        F(9) = txtF10

        Dim G(9) As TextBox
        G(0) = txtG1
        G(1) = txtG2
        G(2) = txtG3
        G(3) = txtG4
        G(4) = txtG5
        G(5) = txtG6
        G(6) = txtG7
        G(7) = txtG8
        G(8) = txtG9
        G(9) = txtG10

        ' With no joined rows there is no WoID to key an update on, so no boxes are read and
        ' nothing is written.
        If dtsZ.Rows.Count > 0 Then
            '更新処理
            '10行繰り返し
            ' Screen row i holds the person at 先頭 + i, 先頭 being the first of the checked page (10
            ' for RadioButton2, and so on).
            Dim 先頭 As Integer = 表示中の先頭()
            ' The loop stops at the end of the table as well as at ten rows. With 25 rows and 先頭 =
            ' 20, Min(5, 10) - 1 = 4, so i runs 0 to 4 and updates records 20 to 24, and boxes in
            ' grid rows 6 to 10 are ignored. If 先頭 is at or past the row count, the upper bound is
            ' negative and the loop does not run.
            For i As Integer = 0 To Math.Min(dtsZ.Rows.Count - 先頭, 10) - 1

                '更新処理の実行
                '接続先の設定　※この部分は接続するデータベース内容に応じて変更してください
                Using cn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\給与計算体験版\給与計算体験版DB.mdb")
                    ' The Try sits inside the loop with a fresh connection per row. A failure on
                    ' one row therefore shows a message and the loop goes on with the next row,
                    ' while Using closes each connection either way.
                    Try
                        'SQLの中身は登録する項目に応じて任意で変更してください
                        'アクセスのバージョンによって「Provider」のバージョンが異なるのでご注意ください　※Access2000の場合は、以下のようにします
                        Dim cmd As OleDb.OleDbCommand = cn.CreateCommand

                        '1行目のデータの実行
                        cn.Open()

                        ' Each numeric box goes through Int, which drops the fractional part
                        ' toward negative infinity: "1500.9" becomes 1500 and "-1.5" becomes -2.
                        ' Text that cannot be converted, including an empty box, makes Int throw
                        ' before this row's SQL runs, so that whole row is left unchanged. B and D
                        ' give 1 only when the text is exactly ☑, and anything else gives 0. The
                        ' WHERE key comes from table row 先頭 + i, which is why grid row order must
                        ' match the WoID ordering.
                        cmd.CommandText = ("UPDATE 基本データ SET 基本給 ='" & Int(イ(i).Text) & "', " & _
                                            "時給 = '" & Int(ロ(i).Text) & "', " & _
                                            "残業単価 = '" & Int(ハ(i).Text) & "', " & _
                                            "深夜残業単価 = '" & Int(ニ(i).Text) & "', " & _
                                            "休日残業単価 = '" & Int(ホ(i).Text) & "', " & _
                                            "家族手当= '" & Int(ヘ(i).Text) & "', " & _
                                            "業務手当 = '" & Int(ト(i).Text) & "', " & _
                                            "課税分交通費 = '" & Int(チ(i).Text) & "', " & _
                                            "非課税分交通費 = '" & Int(リ(i).Text) & "', " & _
                                            "健康保険標準報酬月額= '" & Int(A(i).Text) & "', " & _
                                            "介護保険40歳以上65歳未満に該当 = '" & IIf(B(i).Text = "☑", 1, 0) & "', " & _
                                            "厚生年金保険標準報酬月額 = '" & Int(C(i).Text) & "', " & _
                                            "雇用保険の加入 = '" & IIf(D(i).Text = "☑", 1, 0) & "', " & _
                                            "扶養家族数= '" & Int(E(i).Text) & "', " & _
                                            "住民税第2回目以降 = '" & Int(F(i).Text) & "', " & _
                                            "積立金 = '" & Int(G(i).Text) & "' " & _
                                            " WHERE WoID=" & Val(dtsZ(先頭 + i)("WoID").ToString))

                        ' This writes one record. A WoID that matches no row updates nothing and
                        ' raises no error.
                        cmd.ExecuteNonQuery()

                    Catch ex As Exception
                        ' The message is shown once per failing row, so several bad rows produce
                        ' several message boxes, each carrying its own exception text.
                        MsgBox("更新が失敗しました" + vbCrLf + vbCrLf + ex.Message)
                    End Try
                End Using
            Next i
        End If
    End Sub
    '「給与データ入力」ボタン押下処理
    Private Sub cmd給与データ入力_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd月別給与一覧表.Click
        '「15月別給与一覧表」フォームを開く
        月別給与一覧表.Show()
    End Sub

    ''ヘルプボタン押下処理
    Private Sub cmdヘルプ_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdヘルプ.Click

        'ヘルファイルを開く
        Try
            ' Any exception from opening the help file becomes the fixed message below instead of
            ' propagating out of the click handler.
            Help.ShowHelp(Me, helpFileName)
        Catch ex As Exception
            MessageBox.Show("ヘルプファイルが見つかりません")
        End Try
    End Sub
End Class
