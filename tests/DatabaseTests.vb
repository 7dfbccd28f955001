Imports System.IO

''' <summary>
''' プログラムと同じ種類の SQL (? の位置パラメーター、INNER JOIN、文字で書いた数値の UPDATE) が
''' OleDb の代わりを通って SQLite で動くこと、データベースがなければ作られること。
''' System.Data.OleDb の名前はテストからは System.Data.dll の型と重なるので、プログラムの型を名前で作って遅延バインディングで呼ぶ。
''' </summary>
<TestFixture>
Public Class DatabaseTests
    Inherits FormTest

    <Test>
    Public Sub データベースがなければスキーマと参照表の行から作られる()
        Dim cn = 新規("OleDbConnection", 接続文字列)
        Assert.IsFalse(File.Exists(cn.FilePath))

        Dim da = 新規("OleDbDataAdapter", "SELECT * FROM 健康保険料額表 WHERE 標準報酬月額=" & Val("200000"), cn)
        Dim dt As New DataTable
        da.Fill(dt)

        Assert.IsTrue(File.Exists(cn.FilePath))
        Assert.AreEqual(1, dt.Rows.Count)
        Assert.AreEqual("9970", dt.Rows(0)("介護保険第2号被保険者非該当被保険者負担分").ToString)
    End Sub

    <Test>
    Public Sub 挿入して結合で読み更新して読み戻す()
        Dim cn = 新規("OleDbConnection", 接続文字列)
        cn.Open()
        Dim cmd = 新規("OleDbCommand", "INSERT INTO サービス実施者 (氏名, 郵便番号, 住所) VALUES (?, ?, ?)", cn)
        cmd.Parameters.AddWithValue("?", "山田太郎")
        cmd.Parameters.AddWithValue("?", "100-0001")
        cmd.Parameters.AddWithValue("?", "東京都千代田区")
        cmd.ExecuteNonQuery()
        cmd = 新規("OleDbCommand", "INSERT INTO 給与 (WoID, 実施年月, 基本給) VALUES (?, ?, ?)", cn)
        cmd.Parameters.AddWithValue("?", 1)
        cmd.Parameters.AddWithValue("?", "H24.04")
        cmd.Parameters.AddWithValue("?", 200000D)
        cmd.ExecuteNonQuery()
        cmd = 新規("OleDbCommand", "UPDATE 給与 SET 基本給 ='" & Val("210000") & "' WHERE WoID =?", cn)
        cmd.Parameters.AddWithValue("?", "1")
        Assert.AreEqual(1, cmd.ExecuteNonQuery())
        cn.Close()

        Dim da = 新規("OleDbDataAdapter", "SELECT 給与.*, サービス実施者.氏名, サービス実施者.郵便番号, サービス実施者.住所, 給与.実施年月 FROM 給与 INNER JOIN サービス実施者 ON 給与.WoID = サービス実施者.整理番号 WHERE 給与.実施年月=? AND WoID=?", cn)
        da.SelectCommand.Parameters.AddWithValue("?", "H24.04")
        da.SelectCommand.Parameters.AddWithValue("?", "1")
        Dim dt As New DataTable
        da.Fill(dt)

        Assert.AreEqual(1, dt.Rows.Count)
        Assert.AreEqual("山田太郎", dt.Rows(0)("氏名"))
        Assert.AreEqual(210000D, dt.Rows(0)("基本給"))
        ' Jet と同じく、二度出る列は 表名.列名
        Assert.AreEqual("H24.04", dt.Rows(0)("給与.実施年月"))
    End Sub

    <Test>
    Public Sub 書式付きの金額は数になり幅の違う名前も読め_YesNoはNullにならない()
        Dim cn = 新規("OleDbConnection", 接続文字列)
        cn.Open()
        Dim cmd = 新規("OleDbCommand", "INSERT INTO 給与 (WoID, 実施年月, 基本給, 住民税第１回目) VALUES (1, 'H24.06', ?, '2,891')", cn)
        cmd.Parameters.AddWithValue("?", "510,000")
        cmd.ExecuteNonQuery()
        cmd = 新規("OleDbCommand", "INSERT INTO 給与 (WoID, 実施年月, 基本給) VALUES (2, 'H24.06', '\ 300,000')", cn)
        cmd.ExecuteNonQuery()
        cmd = 新規("OleDbCommand", "INSERT INTO 基本データ (WoID, 健康保険･厚生年金の加入) VALUES (1, ?)", cn)
        cmd.Parameters.AddWithValue("?", DBNull.Value)
        cmd.ExecuteNonQuery()
        cn.Close()

        Dim da = 新規("OleDbDataAdapter", "SELECT SUM(基本給) AS 合計, SUM(住民税第１回目) AS 住民税第１回目の合計, MAX(実施年月) AS 月 FROM 給与", cn)
        Dim dt As New DataTable
        da.Fill(dt)
        Assert.AreEqual(810000, CInt(dt.Rows(0)("合計")))
        Assert.AreEqual(2891, CInt(dt.Rows(0)("住民税第１回目の合計")))
        Assert.AreEqual("H24.06", dt.Rows(0)("月"))
        da = 新規("OleDbDataAdapter", "SELECT 健康保険･厚生年金の加入 FROM 基本データ", cn)
        dt = New DataTable
        da.Fill(dt)
        Assert.AreEqual(False, dt.Rows(0)(0))
    End Sub
End Class
