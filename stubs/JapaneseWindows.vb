' 代替: 日本語版 Windows の地域と言語の設定 (通貨記号 \、日付 yyyy/MM/dd)。
' プログラムは金額を "\ 300,000" の形で画面に書き、日付は ToShortDateString の先頭 4 文字を年として読む。
' Windows ではこれが利用者の地域設定から来る。Mono では起動時にここで同じ書式にする。
Namespace My
    Partial Friend Class MyApplication
        Private Sub MyApplication_Startup(ByVal sender As Object, ByVal e As Microsoft.VisualBasic.ApplicationServices.StartupEventArgs) Handles Me.Startup
            日本語Windowsの書式.設定()
        End Sub
    End Class
End Namespace

Friend Module 日本語Windowsの書式
    ''' <summary>今のスレッドを日本語版 Windows の書式にする</summary>
    Friend Sub 設定()
        Dim c = CType(Globalization.CultureInfo.GetCultureInfo("ja-JP").Clone(), Globalization.CultureInfo)
        c.NumberFormat.CurrencySymbol = "\"
        Threading.Thread.CurrentThread.CurrentCulture = c
    End Sub
End Module
