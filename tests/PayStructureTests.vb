Imports System.IO

''' <summary>
''' 基本給設定_見直し: 年齢給と能力給からの基本給の計算と保存、予算額からの修正基本給、帳票、月給でない人。
''' </summary>
<TestFixture>
Public Class PayStructureTests
    Inherits 給与テスト

    Private Const 月 As String = "H24.04"

    ''' <summary>月給の社員を一人入れる (30 歳、正社員)</summary>
    Private Sub 職員(ByVal 整理番号 As Integer, ByVal 氏名 As String, ByVal 月給 As Integer)
        実行("INSERT INTO サービス実施者 (整理番号, 氏名, よみ, 年齢, 勤務形態, 給与の種類, 月給) VALUES (" & 整理番号 & ", '" & 氏名 & "', 'やまだ', 30, '正社員', 1, " & 月給 & ")")
        実行("INSERT INTO 基本データ (WoID, 基本給) VALUES (" & 整理番号 & ", " & 月給 & ")")
    End Sub

    ''' <summary>登録で社員を選び、基本給の設定更新と同じく見直しの画面を開く</summary>
    Private Function 見直しを開く(ByVal 氏名 As String) As PayrollAccountingTrial.基本給設定_見直し
        選ぶ(月, 1)
        画面.登録.txt実施者氏名.Text = 氏名
        画面.基本給設定_見直し.Show()
        Pump()
        Return OpenForm(Of PayrollAccountingTrial.基本給設定_見直し)()
    End Function

    ''' <summary>等級を入れて登録を二度押す: 一度目で年齢給と能力給を引き、二度目でその基本給を保存する</summary>
    Private Function 等級を登録(ByVal 等級 As String) As PayrollAccountingTrial.基本給設定_見直し
        Dim f = 見直しを開く("山田花子")
        f.txt等級.Text = 等級
        f.cmd登録.PerformClick()
        Pump()
        f.cmd登録.PerformClick()
        Pump()
        Return f
    End Function

    <Test>
    Public Sub 年齢と等級から基本給を計算して保存する()
        職員(1, "山田花子", 250000)
        Dim f = 等級を登録("2")
        ' 30 歳の年齢給 198,000 + 等級 2 の能力給 35,000
        Assert.AreEqual("233000", f.txt基本給.Text)
        Assert.AreEqual(233000, CInt(値("SELECT 基本給 FROM 基本給設定見直し WHERE WoID=1 AND 実施年月='" & 月 & "'")))
        Assert.AreEqual(198000, CInt(値("SELECT 年齢給 FROM 基本給設定見直し WHERE WoID=1")))

        f.cmd閉じる.PerformClick()
        Pump()
        Assert.AreEqual(233000D, CDec(値("SELECT 月給 FROM サービス実施者 WHERE 整理番号=1")))
        Assert.AreEqual(233000D, CDec(値("SELECT 基本給 FROM 基本データ WHERE WoID=1")))
    End Sub

    <Test>
    Public Sub 予算額を入れると基本給の割合で修正基本給を出す()
        職員(1, "山田花子", 250000)
        職員(2, "佐藤太郎", 200000)
        実行("INSERT INTO 基本給設定見直し (WoID, 実施年月, 年齢, 年齢給, 等級, 号俸, 能力給, 基本給) VALUES (2, '" & 月 & "', 30, 198000, 1, 1, 20000, 218000)")
        Dim f = 等級を登録("2")
        Assert.AreEqual("451000", f.txt基本給総合計.Text)

        f.txt基本給予算額.Text = "500000"
        f.txt基本給予算額.GetType().GetMethod("OnKeyDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f.txt基本給予算額, New Object() {New KeyEventArgs(Keys.Enter)})
        ' 500,000 × 233,000 / 451,000 = 258,314.8…
        Assert.AreEqual("258314", f.txt修正基本給.Text)
    End Sub

    <Test>
    Public Sub 帳票をマイドキュメントに書く()
        職員(1, "山田花子", 250000)
        Dim f = 等級を登録("2")
        Dim 帳票 = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments), "基本給の設定見直し(H" & Year(Now) - 1988 & "FY).xlsx")
        If File.Exists(帳票) Then File.Delete(帳票)
        Answers.Enqueue("No")
        f.cmd帳票作成.PerformClick()
        Pump()
        Try
            Assert.IsTrue(Messages.Any(Function(m) m.StartsWith("「基本給の設定見直し」を作成しました。")))
            Dim 中身 = File.ReadAllText(帳票)
            StringAssert.Contains("B11" & vbTab & "山田花子", 中身)
            StringAssert.Contains("G11" & vbTab & "233000", 中身)
        Finally
            File.Delete(帳票)
        End Try
    End Sub

    <Test>
    Public Sub 月給でない人は開けないと知らせて登録に戻る()
        職員(1, "時給さん", 0)
        Dim f = 見直しを開く("時給さん")
        CollectionAssert.Contains(Messages, "時給さんさんの給与の種類が「月給」でないため、開くことができません。" & vbCrLf &
                   "「登録]画面でサービス実施者の給与の種類が「月給」の人を選んで再度実施してください。")
        Assert.IsTrue(画面.登録.Visible)
    End Sub
End Class
