Partial Class 給与データ入力
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()

        Me.Panel1.Controls.Add(Me.Label80)
        Me.Panel1.Controls.Add(Me.Label79)
        Me.Panel1.Controls.Add(Me.Label78)
        Me.Panel1.Controls.Add(Me.Label75)
        Me.Panel1.Controls.Add(Me.Label77)
        Me.Panel1.Controls.Add(Me.Label76)
        Me.Panel1.Controls.Add(Me.Label74)
        Me.Panel1.Controls.Add(Me.Label73)
        Me.Panel1.Controls.Add(Me.Label72)
        Me.Panel1.Controls.Add(Me.Label69)
        Me.Panel1.Controls.Add(Me.Label71)
        Me.Panel1.Controls.Add(Me.Label70)
        Me.Panel1.Controls.Add(Me.Label68)
        Me.Panel1.Controls.Add(Me.Label67)
        Me.Panel1.Controls.Add(Me.Label66)
        Me.Panel1.Controls.Add(Me.Label65)
        Me.Panel1.Controls.Add(Me.Label64)
        Me.Panel1.Controls.Add(Me.Label63)
        Me.Panel1.Controls.Add(Me.Label62)
        Me.Panel1.Controls.Add(Me.Label61)
        Me.Panel1.Controls.Add(Me.Label60)
        Me.Panel1.Controls.Add(Me.Label58)
        Me.Panel1.Controls.Add(Me.Label59)
        Me.Panel1.Controls.Add(Me.Label57)
        Me.Panel1.Controls.Add(Me.Label56)
        Me.Panel1.Controls.Add(Me.Label49)
        Me.Panel1.Controls.Add(Me.Label55)
        Me.Panel1.Controls.Add(Me.Label50)
        Me.Panel1.Controls.Add(Me.Label54)
        Me.Panel1.Controls.Add(Me.Label51)
        Me.Panel1.Controls.Add(Me.Label53)
        Me.Panel1.Controls.Add(Me.Label52)
        Me.Panel1.Controls.Add(Me.Label48)
        Me.Panel1.Controls.Add(Me.Label47)
        Me.Panel1.Controls.Add(Me.Label45)
        Me.Panel1.Controls.Add(Me.Label46)
        Me.Panel1.Controls.Add(Me.Label44)
        Me.Panel1.Controls.Add(Me.Label43)
        Me.Panel1.Controls.Add(Me.Label42)
        Me.Panel1.Controls.Add(Me.Label41)
        Me.Panel1.Controls.Add(Me.Label40)
        Me.Panel1.Controls.Add(Me.Label37)
        Me.Panel1.Controls.Add(Me.Label36)
        Me.Panel1.Controls.Add(Me.Label35)
        Me.Panel1.Controls.Add(Me.Label34)
        Me.Panel1.Controls.Add(Me.Label33)
        Me.Panel1.Controls.Add(Me.Label31)
        Me.Panel1.Controls.Add(Me.Label32)
        Me.Panel1.Controls.Add(Me.Label30)
        Me.Panel1.Controls.Add(Me.Label29)
        Me.Panel1.Controls.Add(Me.Label28)
        Me.Panel1.Controls.Add(Me.Label27)
        Me.Panel1.Controls.Add(Me.Label26)
        Me.Panel1.Controls.Add(Me.txt住所10)
        Me.Panel1.Controls.Add(Me.txt氏名10)
        Me.Panel1.Controls.Add(Me.txt住所9)
        Me.Panel1.Controls.Add(Me.txt氏名9)
        Me.Panel1.Controls.Add(Me.txt住所8)
        Me.Panel1.Controls.Add(Me.txt氏名8)
        Me.Panel1.Controls.Add(Me.txt住所7)
        Me.Panel1.Controls.Add(Me.txt氏名7)
        Me.Panel1.Controls.Add(Me.txt住所6)
        Me.Panel1.Controls.Add(Me.txt氏名6)
        Me.Panel1.Controls.Add(Me.txt住所5)
        Me.Panel1.Controls.Add(Me.txt氏名5)
        Me.Panel1.Controls.Add(Me.TextBox466)
        Me.Panel1.Controls.Add(Me.txt給与社会保険3月10)
        Me.Panel1.Controls.Add(Me.txt賞与社会保険A月10)
        Me.Panel1.Controls.Add(Me.txt給与社会保険10月10)
        Me.Panel1.Controls.Add(Me.txt給与社会保険7月10)
        Me.Panel1.Controls.Add(Me.txt給与社会保険2月10)
        Me.Panel1.Controls.Add(Me.txt給与社会保険4月10)
        Me.Panel1.Controls.Add(Me.txt給与社会保険9月10)
        Me.Panel1.Controls.Add(Me.txt賞与社会保険B月10)
        Me.Panel1.Controls.Add(Me.txt給与社会保険小計10)
        Me.Panel1.Controls.Add(Me.txt給与社会保険12月10)
        Me.Panel1.Controls.Add(Me.txt給与社会保険6月10)
        Me.Panel1.Controls.Add(Me.txt前職分社会保険10)
        Me.Panel1.Controls.Add(Me.txt給与社会保険5月10)
        Me.Panel1.Controls.Add(Me.txt給与社会保険8月10)
        Me.Panel1.Controls.Add(Me.txt給与社会保険11月10)
        Me.Panel1.Controls.Add(Me.txt給与社会保険1月10)
        Me.Panel1.Controls.Add(Me.TextBox449)
        Me.Panel1.Controls.Add(Me.txt給与3月10)
        Me.Panel1.Controls.Add(Me.txt賞与A月10)
        Me.Panel1.Controls.Add(Me.txt給与10月10)
        Me.Panel1.Controls.Add(Me.txt給与7月10)
        Me.Panel1.Controls.Add(Me.txt給与2月10)
        Me.Panel1.Controls.Add(Me.txt給与4月10)
        Me.Panel1.Controls.Add(Me.txt給与9月10)
        Me.Panel1.Controls.Add(Me.txt賞与B月10)
        Me.Panel1.Controls.Add(Me.txt給与小計10)
        Me.Panel1.Controls.Add(Me.txt給与12月10)
        Me.Panel1.Controls.Add(Me.txt給与6月10)
        Me.Panel1.Controls.Add(Me.txt前職分給与10)
        Me.Panel1.Controls.Add(Me.txt給与5月10)
        Me.Panel1.Controls.Add(Me.txt給与8月10)
        Me.Panel1.Controls.Add(Me.txt給与11月10)
        Me.Panel1.Controls.Add(Me.txt給与1月10)
        Me.Panel1.Controls.Add(Me.TextBox432)
        Me.Panel1.Controls.Add(Me.txt給与所得税3月9)
        Me.Panel1.Controls.Add(Me.txt賞与所得税A月9)
        Me.Panel1.Controls.Add(Me.txt給与所得税10月9)
        Me.Panel1.Controls.Add(Me.txt給与所得税7月9)
        Me.Panel1.Controls.Add(Me.txt給与所得税2月9)
        Me.Panel1.Controls.Add(Me.txt給与所得税4月9)
        Me.Panel1.Controls.Add(Me.txt給与所得税9月9)
        Me.Panel1.Controls.Add(Me.txt賞与所得税B月9)
        Me.Panel1.Controls.Add(Me.txt給与所得税小計9)
        Me.Panel1.Controls.Add(Me.txt給与所得税12月9)
        Me.Panel1.Controls.Add(Me.txt給与所得税6月9)
        Me.Panel1.Controls.Add(Me.txt前職分所得税9)
        Me.Panel1.Controls.Add(Me.txt給与所得税5月9)
        Me.Panel1.Controls.Add(Me.txt給与所得税8月9)
        Me.Panel1.Controls.Add(Me.txt給与所得税11月9)
        Me.Panel1.Controls.Add(Me.txt給与所得税1月9)
        Me.Panel1.Controls.Add(Me.TextBox415)
        Me.Panel1.Controls.Add(Me.txt給与社会保険3月9)
        Me.Panel1.Controls.Add(Me.txt賞与社会保険A月9)
        Me.Panel1.Controls.Add(Me.txt給与社会保険10月9)
        Me.Panel1.Controls.Add(Me.txt給与社会保険7月9)
        Me.Panel1.Controls.Add(Me.txt給与社会保険2月9)
        Me.Panel1.Controls.Add(Me.txt給与社会保険4月9)
        Me.Panel1.Controls.Add(Me.txt給与社会保険9月9)
        Me.Panel1.Controls.Add(Me.txt賞与社会保険B月9)
        Me.Panel1.Controls.Add(Me.txt給与社会保険小計9)
        Me.Panel1.Controls.Add(Me.txt給与社会保険12月9)
        Me.Panel1.Controls.Add(Me.txt給与社会保険6月9)
        Me.Panel1.Controls.Add(Me.txt前職分社会保険9)
        Me.Panel1.Controls.Add(Me.txt給与社会保険5月9)
        Me.Panel1.Controls.Add(Me.txt給与社会保険8月9)
        Me.Panel1.Controls.Add(Me.txt給与社会保険11月9)
        Me.Panel1.Controls.Add(Me.txt給与社会保険1月9)
        Me.Panel1.Controls.Add(Me.TextBox396)
        Me.Panel1.Controls.Add(Me.txt給与所得税1月8)
        Me.Panel1.Controls.Add(Me.txt給与所得税11月8)
        Me.Panel1.Controls.Add(Me.txt給与所得税8月8)
        Me.Panel1.Controls.Add(Me.txt給与所得税5月8)
        Me.Panel1.Controls.Add(Me.txt前職分所得税8)
        Me.Panel1.Controls.Add(Me.txt給与所得税6月8)
        Me.Panel1.Controls.Add(Me.txt給与所得税12月8)
        Me.Panel1.Controls.Add(Me.txt給与所得税小計8)
        Me.Panel1.Controls.Add(Me.txt賞与所得税B月8)
        Me.Panel1.Controls.Add(Me.txt給与所得税9月8)
        Me.Panel1.Controls.Add(Me.txt給与所得税4月8)
        Me.Panel1.Controls.Add(Me.txt給与所得税2月8)
        Me.Panel1.Controls.Add(Me.txt給与所得税7月8)
        Me.Panel1.Controls.Add(Me.txt給与所得税10月8)
        Me.Panel1.Controls.Add(Me.txt賞与所得税A月8)
        Me.Panel1.Controls.Add(Me.txt給与所得税3月8)
        Me.Panel1.Controls.Add(Me.TextBox379)
        Me.Panel1.Controls.Add(Me.txt給与社会保険1月8)
        Me.Panel1.Controls.Add(Me.txt給与社会保険11月8)
        Me.Panel1.Controls.Add(Me.txt給与社会保険8月8)
        Me.Panel1.Controls.Add(Me.txt給与社会保険5月8)
        Me.Panel1.Controls.Add(Me.txt前職分社会保険8)
        Me.Panel1.Controls.Add(Me.txt給与社会保険6月8)
        Me.Panel1.Controls.Add(Me.txt給与社会保険12月8)
        Me.Panel1.Controls.Add(Me.txt給与社会保険小計8)
        Me.Panel1.Controls.Add(Me.txt賞与社会保険B月8)
        Me.Panel1.Controls.Add(Me.txt給与社会保険9月8)
        Me.Panel1.Controls.Add(Me.txt給与社会保険4月8)
        Me.Panel1.Controls.Add(Me.txt給与社会保険2月8)
        Me.Panel1.Controls.Add(Me.txt給与社会保険7月8)
        Me.Panel1.Controls.Add(Me.txt給与社会保険10月8)
        Me.Panel1.Controls.Add(Me.txt賞与社会保険A月8)
        Me.Panel1.Controls.Add(Me.txt給与社会保険3月8)
        Me.Panel1.Controls.Add(Me.TextBox362)
        Me.Panel1.Controls.Add(Me.txt給与1月8)
        Me.Panel1.Controls.Add(Me.txt給与11月8)
        Me.Panel1.Controls.Add(Me.txt給与8月8)
        Me.Panel1.Controls.Add(Me.txt給与5月8)
        Me.Panel1.Controls.Add(Me.txt前職分給与8)
        Me.Panel1.Controls.Add(Me.txt給与6月8)
        Me.Panel1.Controls.Add(Me.txt給与12月8)
        Me.Panel1.Controls.Add(Me.txt給与小計8)
        Me.Panel1.Controls.Add(Me.txt賞与B月8)
        Me.Panel1.Controls.Add(Me.txt給与9月8)
        Me.Panel1.Controls.Add(Me.txt給与4月8)
        Me.Panel1.Controls.Add(Me.txt給与2月8)
        Me.Panel1.Controls.Add(Me.txt給与7月8)
        Me.Panel1.Controls.Add(Me.txt給与10月8)
        Me.Panel1.Controls.Add(Me.txt賞与A月8)
        Me.Panel1.Controls.Add(Me.txt給与3月8)
        Me.Panel1.Controls.Add(Me.TextBox345)
        Me.Panel1.Controls.Add(Me.txt給与所得税1月10)
        Me.Panel1.Controls.Add(Me.txt給与所得税11月10)
        Me.Panel1.Controls.Add(Me.txt給与所得税8月10)
        Me.Panel1.Controls.Add(Me.txt給与所得税5月10)
        Me.Panel1.Controls.Add(Me.txt前職分所得税10)
        Me.Panel1.Controls.Add(Me.txt給与所得税6月10)
        Me.Panel1.Controls.Add(Me.txt給与所得税12月10)
        Me.Panel1.Controls.Add(Me.txt給与所得税小計10)
        Me.Panel1.Controls.Add(Me.txt賞与所得税B月10)
        Me.Panel1.Controls.Add(Me.txt給与所得税9月10)
        Me.Panel1.Controls.Add(Me.txt給与所得税4月10)
        Me.Panel1.Controls.Add(Me.txt給与所得税2月10)
        Me.Panel1.Controls.Add(Me.txt給与所得税7月10)
        Me.Panel1.Controls.Add(Me.txt給与所得税10月10)
        Me.Panel1.Controls.Add(Me.txt賞与所得税A月10)
        Me.Panel1.Controls.Add(Me.txt給与所得税3月10)
        Me.Panel1.Controls.Add(Me.txt給与所得税1月7)
        Me.Panel1.Controls.Add(Me.txt給与所得税11月7)
        Me.Panel1.Controls.Add(Me.txt給与所得税8月7)
        Me.Panel1.Controls.Add(Me.txt給与所得税5月7)
        Me.Panel1.Controls.Add(Me.txt前職分所得税7)
        Me.Panel1.Controls.Add(Me.txt給与所得税6月7)
        Me.Panel1.Controls.Add(Me.txt給与所得税12月7)
        Me.Panel1.Controls.Add(Me.txt給与所得税小計7)
        Me.Panel1.Controls.Add(Me.txt賞与所得税B月7)
        Me.Panel1.Controls.Add(Me.txt給与所得税9月7)
        Me.Panel1.Controls.Add(Me.txt給与所得税4月7)
        Me.Panel1.Controls.Add(Me.txt給与所得税2月7)
        Me.Panel1.Controls.Add(Me.txt給与所得税7月7)
        Me.Panel1.Controls.Add(Me.txt給与所得税10月7)
        Me.Panel1.Controls.Add(Me.txt賞与所得税A月7)
        Me.Panel1.Controls.Add(Me.txt給与所得税3月7)
        Me.Panel1.Controls.Add(Me.txt給与社会保険1月7)
        Me.Panel1.Controls.Add(Me.txt給与社会保険11月7)
        Me.Panel1.Controls.Add(Me.txt給与社会保険8月7)
        Me.Panel1.Controls.Add(Me.txt給与社会保険5月7)
        Me.Panel1.Controls.Add(Me.txt前職分社会保険7)
        Me.Panel1.Controls.Add(Me.txt給与社会保険6月7)
        Me.Panel1.Controls.Add(Me.txt給与社会保険12月7)
        Me.Panel1.Controls.Add(Me.txt給与社会保険小計7)
        Me.Panel1.Controls.Add(Me.txt賞与社会保険B月7)
        Me.Panel1.Controls.Add(Me.txt給与社会保険9月7)
        Me.Panel1.Controls.Add(Me.txt給与社会保険4月7)
        Me.Panel1.Controls.Add(Me.txt給与社会保険2月7)
        Me.Panel1.Controls.Add(Me.txt給与社会保険7月7)
        Me.Panel1.Controls.Add(Me.txt給与社会保険10月7)
        Me.Panel1.Controls.Add(Me.txt賞与社会保険A月7)
        Me.Panel1.Controls.Add(Me.txt給与社会保険3月7)
        Me.Panel1.Controls.Add(Me.txt給与1月7)
        Me.Panel1.Controls.Add(Me.txt給与11月7)
        Me.Panel1.Controls.Add(Me.txt給与8月7)
        Me.Panel1.Controls.Add(Me.txt給与5月7)
        Me.Panel1.Controls.Add(Me.txt前職分給与7)
        Me.Panel1.Controls.Add(Me.txt給与6月7)
        Me.Panel1.Controls.Add(Me.txt給与12月7)
        Me.Panel1.Controls.Add(Me.txt給与小計7)
        Me.Panel1.Controls.Add(Me.txt賞与B月7)
        Me.Panel1.Controls.Add(Me.txt給与9月7)
        Me.Panel1.Controls.Add(Me.txt給与4月7)
        Me.Panel1.Controls.Add(Me.txt給与2月7)
        Me.Panel1.Controls.Add(Me.txt給与7月7)
        Me.Panel1.Controls.Add(Me.txt給与10月7)
        Me.Panel1.Controls.Add(Me.txt賞与A月7)
        Me.Panel1.Controls.Add(Me.txt給与3月7)
        Me.Panel1.Controls.Add(Me.txt給与所得税1月6)
        Me.Panel1.Controls.Add(Me.txt給与所得税11月6)
        Me.Panel1.Controls.Add(Me.txt給与所得税8月6)
        Me.Panel1.Controls.Add(Me.txt給与所得税5月6)
        Me.Panel1.Controls.Add(Me.txt前職分所得税6)
        Me.Panel1.Controls.Add(Me.txt給与所得税6月6)
        Me.Panel1.Controls.Add(Me.txt給与所得税12月6)
        Me.Panel1.Controls.Add(Me.txt給与所得税小計6)
        Me.Panel1.Controls.Add(Me.txt賞与所得税B月6)
        Me.Panel1.Controls.Add(Me.txt給与所得税9月6)
        Me.Panel1.Controls.Add(Me.txt給与所得税4月6)
        Me.Panel1.Controls.Add(Me.txt給与所得税2月6)
        Me.Panel1.Controls.Add(Me.txt給与所得税7月6)
        Me.Panel1.Controls.Add(Me.txt給与所得税10月6)
        Me.Panel1.Controls.Add(Me.txt賞与所得税A月6)
        Me.Panel1.Controls.Add(Me.txt給与所得税3月6)
        Me.Panel1.Controls.Add(Me.txt給与所得税12月5)
        Me.Panel1.Controls.Add(Me.txt前職分所得税5)
        Me.Panel1.Controls.Add(Me.txt給与所得税5月5)
        Me.Panel1.Controls.Add(Me.txt給与所得税8月5)
        Me.Panel1.Controls.Add(Me.txt給与所得税10月5)
        Me.Panel1.Controls.Add(Me.txt賞与所得税A月5)
        Me.Panel1.Controls.Add(Me.txt給与所得税4月5)
        Me.Panel1.Controls.Add(Me.txt給与所得税1月5)
        Me.Panel1.Controls.Add(Me.txt給与所得税6月5)
        Me.Panel1.Controls.Add(Me.txt給与所得税7月5)
        Me.Panel1.Controls.Add(Me.txt給与所得税11月5)
        Me.Panel1.Controls.Add(Me.txt給与所得税3月5)
        Me.Panel1.Controls.Add(Me.txt給与所得税2月5)
        Me.Panel1.Controls.Add(Me.txt賞与所得税B月5)
        Me.Panel1.Controls.Add(Me.txt給与所得税小計5)
        Me.Panel1.Controls.Add(Me.txt給与所得税9月5)
        Me.Panel1.Controls.Add(Me.txt給与社会保険12月5)
        Me.Panel1.Controls.Add(Me.txt前職分社会保険5)
        Me.Panel1.Controls.Add(Me.txt給与社会保険5月5)
        Me.Panel1.Controls.Add(Me.txt給与社会保険8月5)
        Me.Panel1.Controls.Add(Me.txt給与社会保険10月5)
        Me.Panel1.Controls.Add(Me.txt賞与社会保険A月5)
        Me.Panel1.Controls.Add(Me.txt給与社会保険4月5)
        Me.Panel1.Controls.Add(Me.txt給与社会保険1月5)
        Me.Panel1.Controls.Add(Me.txt給与社会保険6月5)
        Me.Panel1.Controls.Add(Me.txt給与社会保険7月5)
        Me.Panel1.Controls.Add(Me.txt給与社会保険11月5)
        Me.Panel1.Controls.Add(Me.txt給与社会保険3月5)
        Me.Panel1.Controls.Add(Me.txt給与社会保険2月5)
        Me.Panel1.Controls.Add(Me.txt賞与社会保険B月5)
        Me.Panel1.Controls.Add(Me.txt給与社会保険小計5)
        Me.Panel1.Controls.Add(Me.txt給与社会保険9月5)
        Me.Panel1.Controls.Add(Me.txt給与9月5)
        Me.Panel1.Controls.Add(Me.txt給与12月5)
        Me.Panel1.Controls.Add(Me.txt前職分給与5)
        Me.Panel1.Controls.Add(Me.txt給与5月5)
        Me.Panel1.Controls.Add(Me.txt給与小計5)
        Me.Panel1.Controls.Add(Me.txt給与8月5)
        Me.Panel1.Controls.Add(Me.txt給与10月5)
        Me.Panel1.Controls.Add(Me.txt賞与B月5)
        Me.Panel1.Controls.Add(Me.txt賞与A月5)
        Me.Panel1.Controls.Add(Me.txt給与2月5)
        Me.Panel1.Controls.Add(Me.txt給与4月5)
        Me.Panel1.Controls.Add(Me.txt給与3月5)
        Me.Panel1.Controls.Add(Me.txt給与1月5)
        Me.Panel1.Controls.Add(Me.txt給与6月5)
        Me.Panel1.Controls.Add(Me.txt給与7月5)
        Me.Panel1.Controls.Add(Me.txt給与11月5)
        Me.Panel1.Controls.Add(Me.txt給与9月6)
        Me.Panel1.Controls.Add(Me.txt給与3月9)
        Me.Panel1.Controls.Add(Me.txt給与社会保険3月6)
        Me.Panel1.Controls.Add(Me.txt給与小計6)
        Me.Panel1.Controls.Add(Me.txt賞与A月9)
        Me.Panel1.Controls.Add(Me.txt賞与B月6)
        Me.Panel1.Controls.Add(Me.txt給与2月6)
        Me.Panel1.Controls.Add(Me.txt給与3月6)
        Me.Panel1.Controls.Add(Me.TextBox209)
        Me.Panel1.Controls.Add(Me.txt給与10月9)
        Me.Panel1.Controls.Add(Me.txt給与社会保険7月6)
        Me.Panel1.Controls.Add(Me.txt給与社会保険9月6)
        Me.Panel1.Controls.Add(Me.txt給与11月6)
        Me.Panel1.Controls.Add(Me.txt給与社会保険2月6)
        Me.Panel1.Controls.Add(Me.txt給与7月9)
        Me.Panel1.Controls.Add(Me.txt給与社会保険4月6)
        Me.Panel1.Controls.Add(Me.txt給与社会保険小計6)
        Me.Panel1.Controls.Add(Me.txt給与7月6)
        Me.Panel1.Controls.Add(Me.txt賞与社会保険A月6)
        Me.Panel1.Controls.Add(Me.txt給与社会保険12月6)
        Me.Panel1.Controls.Add(Me.txt給与2月9)
        Me.Panel1.Controls.Add(Me.txt給与6月6)
        Me.Panel1.Controls.Add(Me.txt給与4月9)
        Me.Panel1.Controls.Add(Me.txt給与社会保険8月6)
        Me.Panel1.Controls.Add(Me.txt給与社会保険10月6)
        Me.Panel1.Controls.Add(Me.txt給与社会保険11月6)
        Me.Panel1.Controls.Add(Me.txt給与9月9)
        Me.Panel1.Controls.Add(Me.txt給与社会保険6月6)
        Me.Panel1.Controls.Add(Me.txt給与1月6)
        Me.Panel1.Controls.Add(Me.txt前職分社会保険6)
        Me.Panel1.Controls.Add(Me.txt給与4月6)
        Me.Panel1.Controls.Add(Me.txt賞与B月9)
        Me.Panel1.Controls.Add(Me.txt給与小計9)
        Me.Panel1.Controls.Add(Me.txt給与12月9)
        Me.Panel1.Controls.Add(Me.txt賞与A月6)
        Me.Panel1.Controls.Add(Me.txt給与6月9)
        Me.Panel1.Controls.Add(Me.txt給与社会保険1月6)
        Me.Panel1.Controls.Add(Me.txt前職分給与9)
        Me.Panel1.Controls.Add(Me.txt給与5月9)
        Me.Panel1.Controls.Add(Me.txt給与8月9)
        Me.Panel1.Controls.Add(Me.txt給与10月6)
        Me.Panel1.Controls.Add(Me.txt給与11月9)
        Me.Panel1.Controls.Add(Me.txt給与8月6)
        Me.Panel1.Controls.Add(Me.txt給与5月6)
        Me.Panel1.Controls.Add(Me.txt給与1月9)
        Me.Panel1.Controls.Add(Me.txt前職分給与6)
        Me.Panel1.Controls.Add(Me.txt給与社会保険5月6)
        Me.Panel1.Controls.Add(Me.txt賞与社会保険B月6)
        Me.Panel1.Controls.Add(Me.txt給与12月6)
        Me.Panel1.Controls.Add(Me.txt住所4)
        Me.Panel1.Controls.Add(Me.txt氏名4)
        Me.Panel1.Controls.Add(Me.txt住所3)
        Me.Panel1.Controls.Add(Me.txt氏名3)
        Me.Panel1.Controls.Add(Me.txt住所2)
        Me.Panel1.Controls.Add(Me.txt氏名2)
        Me.Panel1.Controls.Add(Me.txt賞与B月4)
        Me.Panel1.Controls.Add(Me.txt給与社会保険7月4)
        Me.Panel1.Controls.Add(Me.txt給与11月4)
        Me.Panel1.Controls.Add(Me.txt給与所得税7月4)
        Me.Panel1.Controls.Add(Me.txt給与7月4)
        Me.Panel1.Controls.Add(Me.txt給与社会保険12月4)
        Me.Panel1.Controls.Add(Me.txt給与6月4)
        Me.Panel1.Controls.Add(Me.txt給与社会保険8月4)
        Me.Panel1.Controls.Add(Me.txt給与社会保険11月4)
        Me.Panel1.Controls.Add(Me.txt給与社会保険6月4)
        Me.Panel1.Controls.Add(Me.txt前職分社会保険4)
        Me.Panel1.Controls.Add(Me.txt賞与所得税B月4)
        Me.Panel1.Controls.Add(Me.txt給与所得税12月4)
        Me.Panel1.Controls.Add(Me.txt給与所得税6月4)
        Me.Panel1.Controls.Add(Me.txt前職分所得税4)
        Me.Panel1.Controls.Add(Me.txt給与所得税8月4)
        Me.Panel1.Controls.Add(Me.txt給与所得税11月4)
        Me.Panel1.Controls.Add(Me.txt給与5月4)
        Me.Panel1.Controls.Add(Me.txt前職分給与4)
        Me.Panel1.Controls.Add(Me.txt賞与社会保険B月4)
        Me.Panel1.Controls.Add(Me.txt給与12月4)
        Me.Panel1.Controls.Add(Me.txt給与社会保険5月4)
        Me.Panel1.Controls.Add(Me.txt給与所得税1月4)
        Me.Panel1.Controls.Add(Me.txt給与8月4)
        Me.Panel1.Controls.Add(Me.txt給与10月4)
        Me.Panel1.Controls.Add(Me.txt給与所得税5月4)
        Me.Panel1.Controls.Add(Me.txt給与社会保険1月4)
        Me.Panel1.Controls.Add(Me.txt賞与A月4)
        Me.Panel1.Controls.Add(Me.txt給与所得税小計4)
        Me.Panel1.Controls.Add(Me.txt給与4月4)
        Me.Panel1.Controls.Add(Me.txt給与1月4)
        Me.Panel1.Controls.Add(Me.txt給与所得税9月4)
        Me.Panel1.Controls.Add(Me.txt給与社会保険10月4)
        Me.Panel1.Controls.Add(Me.txt給与所得税4月4)
        Me.Panel1.Controls.Add(Me.txt給与所得税2月4)
        Me.Panel1.Controls.Add(Me.txt賞与社会保険A月4)
        Me.Panel1.Controls.Add(Me.txt給与社会保険小計4)
        Me.Panel1.Controls.Add(Me.txt給与社会保険4月4)
        Me.Panel1.Controls.Add(Me.txt給与社会保険2月4)
        Me.Panel1.Controls.Add(Me.txt給与社会保険9月4)
        Me.Panel1.Controls.Add(Me.txt給与所得税10月4)
        Me.Panel1.Controls.Add(Me.txt給与3月4)
        Me.Panel1.Controls.Add(Me.txt給与2月4)
        Me.Panel1.Controls.Add(Me.txt賞与所得税A月4)
        Me.Panel1.Controls.Add(Me.txt給与小計4)
        Me.Panel1.Controls.Add(Me.txt給与社会保険3月4)
        Me.Panel1.Controls.Add(Me.txt給与所得税3月4)
        Me.Panel1.Controls.Add(Me.txt給与9月4)
        Me.Panel1.Controls.Add(Me.txt賞与B月3)
        Me.Panel1.Controls.Add(Me.txt給与11月3)
        Me.Panel1.Controls.Add(Me.txt給与社会保険12月3)
        Me.Panel1.Controls.Add(Me.txt給与社会保険11月3)
        Me.Panel1.Controls.Add(Me.txt前職分社会保険3)
        Me.Panel1.Controls.Add(Me.txt給与所得税12月3)
        Me.Panel1.Controls.Add(Me.txt前職分所得税3)
        Me.Panel1.Controls.Add(Me.txt給与所得税11月3)
        Me.Panel1.Controls.Add(Me.txt前職分給与3)
        Me.Panel1.Controls.Add(Me.txt給与12月3)
        Me.Panel1.Controls.Add(Me.txt給与所得税1月3)
        Me.Panel1.Controls.Add(Me.txt給与10月3)
        Me.Panel1.Controls.Add(Me.txt給与社会保険1月3)
        Me.Panel1.Controls.Add(Me.txt給与所得税小計3)
        Me.Panel1.Controls.Add(Me.txt給与1月3)
        Me.Panel1.Controls.Add(Me.txt給与社会保険10月3)
        Me.Panel1.Controls.Add(Me.txt給与所得税2月3)
        Me.Panel1.Controls.Add(Me.txt給与社会保険小計3)
        Me.Panel1.Controls.Add(Me.txt給与社会保険2月3)
        Me.Panel1.Controls.Add(Me.txt給与所得税10月3)
        Me.Panel1.Controls.Add(Me.txt給与2月3)
        Me.Panel1.Controls.Add(Me.txt給与小計3)
        Me.Panel1.Controls.Add(Me.txt給与所得税3月3)
        Me.Panel1.Controls.Add(Me.txt給与9月3)
        Me.Panel1.Controls.Add(Me.txt給与社会保険3月3)
        Me.Panel1.Controls.Add(Me.txt賞与所得税A月3)
        Me.Panel1.Controls.Add(Me.txt給与3月3)
        Me.Panel1.Controls.Add(Me.txt給与社会保険9月3)
        Me.Panel1.Controls.Add(Me.txt給与社会保険4月3)
        Me.Panel1.Controls.Add(Me.txt賞与社会保険A月3)
        Me.Panel1.Controls.Add(Me.txt給与所得税4月3)
        Me.Panel1.Controls.Add(Me.txt給与所得税9月3)
        Me.Panel1.Controls.Add(Me.txt給与4月3)
        Me.Panel1.Controls.Add(Me.txt賞与A月3)
        Me.Panel1.Controls.Add(Me.txt給与所得税5月3)
        Me.Panel1.Controls.Add(Me.txt給与8月3)
        Me.Panel1.Controls.Add(Me.txt給与社会保険5月3)
        Me.Panel1.Controls.Add(Me.txt賞与社会保険B月3)
        Me.Panel1.Controls.Add(Me.txt給与5月3)
        Me.Panel1.Controls.Add(Me.txt給与所得税8月3)
        Me.Panel1.Controls.Add(Me.txt給与所得税6月3)
        Me.Panel1.Controls.Add(Me.txt賞与所得税B月3)
        Me.Panel1.Controls.Add(Me.txt給与社会保険6月3)
        Me.Panel1.Controls.Add(Me.txt給与社会保険8月3)
        Me.Panel1.Controls.Add(Me.txt給与6月3)
        Me.Panel1.Controls.Add(Me.txt給与7月3)
        Me.Panel1.Controls.Add(Me.txt給与所得税7月3)
        Me.Panel1.Controls.Add(Me.txt給与社会保険7月3)
        Me.Panel1.Controls.Add(Me.txt前職分社会保険2)
        Me.Panel1.Controls.Add(Me.txt前職分所得税2)
        Me.Panel1.Controls.Add(Me.txt前職分給与2)
        Me.Panel1.Controls.Add(Me.txt給与所得税1月2)
        Me.Panel1.Controls.Add(Me.txt給与社会保険1月2)
        Me.Panel1.Controls.Add(Me.txt給与1月2)
        Me.Panel1.Controls.Add(Me.txt給与所得税2月2)
        Me.Panel1.Controls.Add(Me.txt給与社会保険2月2)
        Me.Panel1.Controls.Add(Me.txt給与2月2)
        Me.Panel1.Controls.Add(Me.txt給与所得税3月2)
        Me.Panel1.Controls.Add(Me.txt給与社会保険3月2)
        Me.Panel1.Controls.Add(Me.txt給与3月2)
        Me.Panel1.Controls.Add(Me.txt給与社会保険4月2)
        Me.Panel1.Controls.Add(Me.txt給与所得税4月2)
        Me.Panel1.Controls.Add(Me.txt給与4月2)
        Me.Panel1.Controls.Add(Me.txt給与所得税5月2)
        Me.Panel1.Controls.Add(Me.txt給与社会保険5月2)
        Me.Panel1.Controls.Add(Me.txt給与5月2)
        Me.Panel1.Controls.Add(Me.txt給与所得税6月2)
        Me.Panel1.Controls.Add(Me.txt給与社会保険6月2)
        Me.Panel1.Controls.Add(Me.txt給与6月2)
        Me.Panel1.Controls.Add(Me.txt給与所得税7月2)
        Me.Panel1.Controls.Add(Me.txt給与社会保険7月2)
        Me.Panel1.Controls.Add(Me.txt給与7月2)
        Me.Panel1.Controls.Add(Me.txt賞与B月2)
        Me.Panel1.Controls.Add(Me.txt給与社会保険8月2)
        Me.Panel1.Controls.Add(Me.txt賞与所得税B月2)
        Me.Panel1.Controls.Add(Me.txt給与所得税8月2)
        Me.Panel1.Controls.Add(Me.txt賞与社会保険B月2)
        Me.Panel1.Controls.Add(Me.txt給与8月2)
        Me.Panel1.Controls.Add(Me.txt賞与A月2)
        Me.Panel1.Controls.Add(Me.txt給与所得税9月2)
        Me.Panel1.Controls.Add(Me.txt賞与社会保険A月2)
        Me.Panel1.Controls.Add(Me.txt給与社会保険9月2)
        Me.Panel1.Controls.Add(Me.txt賞与所得税A月2)
        Me.Panel1.Controls.Add(Me.txt給与9月2)
        Me.Panel1.Controls.Add(Me.txt給与小計2)
        Me.Panel1.Controls.Add(Me.txt給与所得税10月2)
        Me.Panel1.Controls.Add(Me.txt給与社会保険小計2)
        Me.Panel1.Controls.Add(Me.txt給与社会保険10月2)
        Me.Panel1.Controls.Add(Me.txt給与所得税小計2)
        Me.Panel1.Controls.Add(Me.txt給与10月2)
        Me.Panel1.Controls.Add(Me.txt給与12月2)
        Me.Panel1.Controls.Add(Me.txt給与所得税11月2)
        Me.Panel1.Controls.Add(Me.txt給与所得税12月2)
        Me.Panel1.Controls.Add(Me.txt給与社会保険11月2)
        Me.Panel1.Controls.Add(Me.txt給与社会保険12月2)
        Me.Panel1.Controls.Add(Me.txt給与11月2)
        Me.Panel1.Controls.Add(Me.Label25)
        Me.Panel1.Controls.Add(Me.Label24)
        Me.Panel1.Controls.Add(Me.Label23)
        Me.Panel1.Controls.Add(Me.Label22)
        Me.Panel1.Controls.Add(Me.Label21)
        Me.Panel1.Controls.Add(Me.Label20)
        Me.Panel1.Controls.Add(Me.Label19)
        Me.Panel1.Controls.Add(Me.Label18)
        Me.Panel1.Controls.Add(Me.txt氏名1)
        Me.Panel1.Controls.Add(Me.Label17)
        Me.Panel1.Controls.Add(Me.Label16)
        Me.Panel1.Controls.Add(Me.Label15)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.Label14)
        Me.Panel1.Controls.Add(Me.Label12)
        Me.Panel1.Controls.Add(Me.Label13)
        Me.Panel1.Controls.Add(Me.Label11)
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Controls.Add(Me.Panel10)
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Controls.Add(Me.Label241)
        Me.Panel1.Controls.Add(Me.Label39)
        Me.Panel1.Controls.Add(Me.txt賞与B月1)
        Me.Panel1.Controls.Add(Me.txt賞与所得税B月1)
        Me.Panel1.Controls.Add(Me.txt賞与社会保険B月1)
        Me.Panel1.Controls.Add(Me.txt賞与A月1)
        Me.Panel1.Controls.Add(Me.txt賞与社会保険A月1)
        Me.Panel1.Controls.Add(Me.txt賞与所得税A月1)
        Me.Panel1.Controls.Add(Me.txt給与小計1)
        Me.Panel1.Controls.Add(Me.txt給与社会保険小計1)
        Me.Panel1.Controls.Add(Me.txt給与所得税小計1)
        Me.Panel1.Controls.Add(Me.txt給与12月1)
        Me.Panel1.Controls.Add(Me.txt給与所得税12月1)
        Me.Panel1.Controls.Add(Me.txt給与社会保険12月1)
        Me.Panel1.Controls.Add(Me.txt給与11月1)
        Me.Panel1.Controls.Add(Me.txt給与社会保険11月1)
        Me.Panel1.Controls.Add(Me.txt給与所得税11月1)
        Me.Panel1.Controls.Add(Me.txt給与10月1)
        Me.Panel1.Controls.Add(Me.txt給与社会保険10月1)
        Me.Panel1.Controls.Add(Me.txt給与所得税10月1)
        Me.Panel1.Controls.Add(Me.txt給与9月1)
        Me.Panel1.Controls.Add(Me.txt給与社会保険9月1)
        Me.Panel1.Controls.Add(Me.txt給与所得税9月1)
        Me.Panel1.Controls.Add(Me.txt給与8月1)
        Me.Panel1.Controls.Add(Me.txt給与所得税8月1)
        Me.Panel1.Controls.Add(Me.txt給与社会保険8月1)
        Me.Panel1.Controls.Add(Me.txt給与7月1)
        Me.Panel1.Controls.Add(Me.txt給与社会保険7月1)
        Me.Panel1.Controls.Add(Me.txt給与所得税7月1)
        Me.Panel1.Controls.Add(Me.txt給与6月1)
        Me.Panel1.Controls.Add(Me.txt給与社会保険6月1)
        Me.Panel1.Controls.Add(Me.txt給与所得税6月1)
        Me.Panel1.Controls.Add(Me.txt給与5月1)
        Me.Panel1.Controls.Add(Me.txt給与社会保険5月1)
        Me.Panel1.Controls.Add(Me.txt給与所得税5月1)
        Me.Panel1.Controls.Add(Me.txt給与4月1)
        Me.Panel1.Controls.Add(Me.txt給与所得税4月1)
        Me.Panel1.Controls.Add(Me.txt給与社会保険4月1)
        Me.Panel1.Controls.Add(Me.txt給与3月1)
        Me.Panel1.Controls.Add(Me.txt給与社会保険3月1)
        Me.Panel1.Controls.Add(Me.txt給与所得税3月1)
        Me.Panel1.Controls.Add(Me.txt給与2月1)
        Me.Panel1.Controls.Add(Me.txt給与社会保険2月1)
        Me.Panel1.Controls.Add(Me.txt給与所得税2月1)
        Me.Panel1.Controls.Add(Me.txt給与1月1)
        Me.Panel1.Controls.Add(Me.txt給与社会保険1月1)
        Me.Panel1.Controls.Add(Me.txt給与所得税1月1)
        Me.Panel1.Controls.Add(Me.txt前職分給与1)
        Me.Panel1.Controls.Add(Me.txt前職分所得税1)
        Me.Panel1.Controls.Add(Me.txt前職分社会保険1)
        Me.Panel1.Controls.Add(Me.txt住所1)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.ShapeContainer1)
        Me.Panel1.Controls.Add(Me.Panel3)
        Me.Panel1.Location = New System.Drawing.Point(2, 2)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1732, 623)
        Me.Panel1.TabIndex = 2
        '
        'txt賞与月4
        '
        Me.txt賞与月4.BackColor = System.Drawing.SystemColors.Control
        Me.txt賞与月4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt賞与月4.Location = New System.Drawing.Point(123, 544)
        Me.txt賞与月4.Name = "txt賞与月4"
        Me.txt賞与月4.Size = New System.Drawing.Size(28, 12)
        Me.txt賞与月4.TabIndex = 3
        Me.txt賞与月4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt賞与月3
        '
        Me.txt賞与月3.BackColor = System.Drawing.SystemColors.Control
        Me.txt賞与月3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt賞与月3.Location = New System.Drawing.Point(123, 523)
        Me.txt賞与月3.Name = "txt賞与月3"
        Me.txt賞与月3.Size = New System.Drawing.Size(28, 12)
        Me.txt賞与月3.TabIndex = 3
        Me.txt賞与月3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt賞与月2
        '
        Me.txt賞与月2.BackColor = System.Drawing.SystemColors.Control
        Me.txt賞与月2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt賞与月2.Location = New System.Drawing.Point(123, 501)
        Me.txt賞与月2.Name = "txt賞与月2"
        Me.txt賞与月2.Size = New System.Drawing.Size(28, 12)
        Me.txt賞与月2.TabIndex = 3
        Me.txt賞与月2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt賞与月1
        '
        Me.txt賞与月1.BackColor = System.Drawing.SystemColors.Control
        Me.txt賞与月1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt賞与月1.Location = New System.Drawing.Point(123, 481)
        Me.txt賞与月1.Name = "txt賞与月1"
        Me.txt賞与月1.Size = New System.Drawing.Size(28, 12)
        Me.txt賞与月1.TabIndex = 3
        Me.txt賞与月1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt所得合計1
        '
        Me.txt所得合計1.BackColor = System.Drawing.SystemColors.Control
        Me.txt所得合計1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt所得合計1.Location = New System.Drawing.Point(211, 586)
        Me.txt所得合計1.Name = "txt所得合計1"
        Me.txt所得合計1.Size = New System.Drawing.Size(45, 12)
        Me.txt所得合計1.TabIndex = 3
        Me.txt所得合計1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt所得所得税合計1
        '
        Me.txt所得所得税合計1.BackColor = System.Drawing.SystemColors.Control
        Me.txt所得所得税合計1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt所得所得税合計1.Location = New System.Drawing.Point(312, 586)
        Me.txt所得所得税合計1.Name = "txt所得所得税合計1"
        Me.txt所得所得税合計1.Size = New System.Drawing.Size(45, 12)
        Me.txt所得所得税合計1.TabIndex = 3
        Me.txt所得所得税合計1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt所得所得税合計3
        '
        Me.txt所得所得税合計3.BackColor = System.Drawing.SystemColors.Control
        Me.txt所得所得税合計3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt所得所得税合計3.Location = New System.Drawing.Point(613, 585)
        Me.txt所得所得税合計3.Name = "txt所得所得税合計3"
        Me.txt所得所得税合計3.Size = New System.Drawing.Size(45, 12)
        Me.txt所得所得税合計3.TabIndex = 3
        Me.txt所得所得税合計3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt所得合計5
        '
        Me.txt所得合計5.BackColor = System.Drawing.SystemColors.Control
        Me.txt所得合計5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt所得合計5.Location = New System.Drawing.Point(812, 586)
        Me.txt所得合計5.Name = "txt所得合計5"
        Me.txt所得合計5.Size = New System.Drawing.Size(45, 12)
        Me.txt所得合計5.TabIndex = 3
        Me.txt所得合計5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt所得所得税合計10
        '
        Me.txt所得所得税合計10.BackColor = System.Drawing.SystemColors.Control
        Me.txt所得所得税合計10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt所得所得税合計10.Location = New System.Drawing.Point(1662, 585)
        Me.txt所得所得税合計10.Name = "txt所得所得税合計10"
        Me.txt所得所得税合計10.Size = New System.Drawing.Size(45, 12)
        Me.txt所得所得税合計10.TabIndex = 3
        Me.txt所得所得税合計10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt所得社会保険合計10
        '
        Me.txt所得社会保険合計10.BackColor = System.Drawing.SystemColors.Control
        Me.txt所得社会保険合計10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt所得社会保険合計10.Location = New System.Drawing.Point(1613, 585)
        Me.txt所得社会保険合計10.Name = "txt所得社会保険合計10"
        Me.txt所得社会保険合計10.Size = New System.Drawing.Size(45, 12)
        Me.txt所得社会保険合計10.TabIndex = 3
        Me.txt所得社会保険合計10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt所得合計8
        '
        Me.txt所得合計8.BackColor = System.Drawing.SystemColors.Control
        Me.txt所得合計8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt所得合計8.Location = New System.Drawing.Point(1262, 585)
        Me.txt所得合計8.Name = "txt所得合計8"
        Me.txt所得合計8.Size = New System.Drawing.Size(45, 12)
        Me.txt所得合計8.TabIndex = 3
        Me.txt所得合計8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt所得社会保険合計5
        '
        Me.txt所得社会保険合計5.BackColor = System.Drawing.SystemColors.Control
        Me.txt所得社会保険合計5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt所得社会保険合計5.Location = New System.Drawing.Point(861, 586)
        Me.txt所得社会保険合計5.Name = "txt所得社会保険合計5"
        Me.txt所得社会保険合計5.Size = New System.Drawing.Size(45, 12)
        Me.txt所得社会保険合計5.TabIndex = 3
        Me.txt所得社会保険合計5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt所得所得税合計4
        '
        Me.txt所得所得税合計4.BackColor = System.Drawing.SystemColors.Control
        Me.txt所得所得税合計4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt所得所得税合計4.Location = New System.Drawing.Point(763, 585)
        Me.txt所得所得税合計4.Name = "txt所得所得税合計4"
        Me.txt所得所得税合計4.Size = New System.Drawing.Size(45, 12)
        Me.txt所得所得税合計4.TabIndex = 3
        Me.txt所得所得税合計4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt所得社会保険合計1
        '
        Me.txt所得社会保険合計1.BackColor = System.Drawing.SystemColors.Control
        Me.txt所得社会保険合計1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt所得社会保険合計1.Location = New System.Drawing.Point(261, 586)
        Me.txt所得社会保険合計1.Name = "txt所得社会保険合計1"
        Me.txt所得社会保険合計1.Size = New System.Drawing.Size(45, 12)
        Me.txt所得社会保険合計1.TabIndex = 3
        Me.txt所得社会保険合計1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt所得社会保険合計3
        '
        Me.txt所得社会保険合計3.BackColor = System.Drawing.SystemColors.Control
        Me.txt所得社会保険合計3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt所得社会保険合計3.Location = New System.Drawing.Point(563, 586)
        Me.txt所得社会保険合計3.Name = "txt所得社会保険合計3"
        Me.txt所得社会保険合計3.Size = New System.Drawing.Size(45, 12)
        Me.txt所得社会保険合計3.TabIndex = 3
        Me.txt所得社会保険合計3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt所得合計9
        '
        Me.txt所得合計9.BackColor = System.Drawing.SystemColors.Control
        Me.txt所得合計9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt所得合計9.Location = New System.Drawing.Point(1412, 585)
        Me.txt所得合計9.Name = "txt所得合計9"
        Me.txt所得合計9.Size = New System.Drawing.Size(45, 12)
        Me.txt所得合計9.TabIndex = 3
        Me.txt所得合計9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt所得所得税合計7
        '
        Me.txt所得所得税合計7.BackColor = System.Drawing.SystemColors.Control
        Me.txt所得所得税合計7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt所得所得税合計7.Location = New System.Drawing.Point(1212, 585)
        Me.txt所得所得税合計7.Name = "txt所得所得税合計7"
        Me.txt所得所得税合計7.Size = New System.Drawing.Size(45, 12)
        Me.txt所得所得税合計7.TabIndex = 3
        Me.txt所得所得税合計7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt所得合計10
        '
        Me.txt所得合計10.BackColor = System.Drawing.SystemColors.Control
        Me.txt所得合計10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt所得合計10.Location = New System.Drawing.Point(1563, 585)
        Me.txt所得合計10.Name = "txt所得合計10"
        Me.txt所得合計10.Size = New System.Drawing.Size(45, 12)
        Me.txt所得合計10.TabIndex = 3
        Me.txt所得合計10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt所得社会保険合計8
        '
        Me.txt所得社会保険合計8.BackColor = System.Drawing.SystemColors.Control
        Me.txt所得社会保険合計8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt所得社会保険合計8.Location = New System.Drawing.Point(1312, 585)
        Me.txt所得社会保険合計8.Name = "txt所得社会保険合計8"
        Me.txt所得社会保険合計8.Size = New System.Drawing.Size(45, 12)
        Me.txt所得社会保険合計8.TabIndex = 3
        Me.txt所得社会保険合計8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt所得所得税合計5
        '
        Me.txt所得所得税合計5.BackColor = System.Drawing.SystemColors.Control
        Me.txt所得所得税合計5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt所得所得税合計5.Location = New System.Drawing.Point(912, 586)
        Me.txt所得所得税合計5.Name = "txt所得所得税合計5"
        Me.txt所得所得税合計5.Size = New System.Drawing.Size(45, 12)
        Me.txt所得所得税合計5.TabIndex = 3
        Me.txt所得所得税合計5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt所得社会保険合計4
        '
        Me.txt所得社会保険合計4.BackColor = System.Drawing.SystemColors.Control
        Me.txt所得社会保険合計4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt所得社会保険合計4.Location = New System.Drawing.Point(713, 586)
        Me.txt所得社会保険合計4.Name = "txt所得社会保険合計4"
        Me.txt所得社会保険合計4.Size = New System.Drawing.Size(45, 12)
        Me.txt所得社会保険合計4.TabIndex = 3
        Me.txt所得社会保険合計4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt所得所得税合計2
        '
        Me.txt所得所得税合計2.BackColor = System.Drawing.SystemColors.Control
        Me.txt所得所得税合計2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt所得所得税合計2.Location = New System.Drawing.Point(463, 585)
        Me.txt所得所得税合計2.Name = "txt所得所得税合計2"
        Me.txt所得所得税合計2.Size = New System.Drawing.Size(45, 12)
        Me.txt所得所得税合計2.TabIndex = 3
        Me.txt所得所得税合計2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt所得合計3
        '
        Me.txt所得合計3.BackColor = System.Drawing.SystemColors.Control
        Me.txt所得合計3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt所得合計3.Location = New System.Drawing.Point(512, 586)
        Me.txt所得合計3.Name = "txt所得合計3"
        Me.txt所得合計3.Size = New System.Drawing.Size(45, 12)
        Me.txt所得合計3.TabIndex = 3
        Me.txt所得合計3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt所得社会保険合計6
        '
        Me.txt所得社会保険合計6.BackColor = System.Drawing.SystemColors.Control
        Me.txt所得社会保険合計6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt所得社会保険合計6.Location = New System.Drawing.Point(1013, 586)
        Me.txt所得社会保険合計6.Name = "txt所得社会保険合計6"

    End Sub

End Class
