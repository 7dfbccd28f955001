' Classifies the address typed into txt所在地 into one of five region grades and writes that grade
' into txt級地区分 on the 登録 form. The single handler reruns on every text change, so the grade field
' follows each keystroke and is overwritten whenever the address changes. Four blocks each test
' the address against a list of place names with the Like operator and assign 特別区, 特甲地, 甲地 or 乙地
' in that order, so a later match replaces an earlier one. A final block assigns その他 when none of
' the listed patterns match, so every run leaves the grade field set to one of the five values.
Imports Microsoft.Win32.Registry
Imports System.Data.SqlClient
Imports System.Environment

Partial Public Class 登録
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on each change to txt所在地, including text set from code. It replaces whatever is in
    ''' txt級地区分, so a grade typed there by hand is lost the next time the address changes. Every
    ''' city pattern has * on both sides, making it a substring test, so the name may appear
    ''' anywhere in the address; only the 特別区 pattern is anchored to the start.
    ''' </summary>
    Private Sub txt所在地_TextChanged(sender As Object, e As EventArgs) Handles txt所在地.TextChanged
        '１アプリでよく登場する地名、市町村、区市町などの都市

        If txt所在地.Text Like "東京都*区*" Then

            ' The address must start with 東京都 and hold a 区; the town, street and block number may
            ' follow the ward name.
            txt級地区分.Text = "特別区"

        End If

        ' Because these are substring tests, a longer name that contains a listed one also
        ' matches. For example 東大阪市 contains 大阪市, and both are listed here, so either gives 特甲地.
        ' This block runs after the 特別区 test. An address that starts with 東京都 and contains 区 but
        ' also contains one of these city names therefore ends as 特甲地.
        If txt所在地.Text Like "*八王子市*" Or txt所在地.Text Like "*立川市*" Or txt所在地.Text Like "*武蔵野市*" Or txt所在地.Text Like "*三鷹市*" Or txt所在地.Text Like "*府中市*" Or txt所在地.Text Like "*昭島市*" Or txt所在地.Text Like "*調布市*" Or txt所在地.Text Like "*町田市*" Or txt所在地.Text Like "*狛江市*" Or txt所在地.Text Like "*多摩市*" Or txt所在地.Text Like "*稲城市*" Or txt所在地.Text Like "*小金井市*" Or txt所在地.Text Like "*小平市*" Or txt所在地.Text Like "*日野市*" Or txt所在地.Text Like "*東村山市*" Or txt所在地.Text Like "*国分寺市*" Or txt所在地.Text Like "*国立市*" Or txt所在地.Text Like "*田無市*" Or txt所在地.Text Like "*保谷市*" Or txt所在地.Text Like "*横浜市*" Or txt所在地.Text Like "*川崎市*" Or txt所在地.Text Like "*横須賀市*" Or txt所在地.Text Like "*鎌倉市*" Or txt所在地.Text Like "*名古屋市*" Or txt所在地.Text Like "*京都市*" Or txt所在地.Text Like "*大阪市*" Or txt所在地.Text Like "*堺市*" Or txt所在地.Text Like "*岸和田市*" Or txt所在地.Text Like "*豊中市*" Or txt所在地.Text Like "*池田市*" Or txt所在地.Text Like "*吹田市*" Or txt所在地.Text Like "*泉大津市*" Or txt所在地.Text Like "*高槻市*" Or txt所在地.Text Like "*守口市*" Or txt所在地.Text Like "*枚方市*" Or txt所在地.Text Like "*茨木市*" Or txt所在地.Text Like "*八尾市*" Or txt所在地.Text Like "*寝屋川市*" Or txt所在地.Text Like "*松原市*" Or txt所在地.Text Like "*大東市*" Or txt所在地.Text Like "*和泉市*" Or txt所在地.Text Like "*箕面市*" Or txt所在地.Text Like "*門真市*" Or txt所在地.Text Like "*摂津市*" Or txt所在地.Text Like "*高石市*" Or txt所在地.Text Like "*東大阪市*" Or txt所在地.Text Like "*四条畷市*" Or txt所在地.Text Like "*交野市*" Or txt所在地.Text Like "*泉北郡忠岡町*" Then

            txt級地区分.Text = "特甲地"

        End If

        ' An address matching a pattern here and one in the next block ends as 乙地, because that
        ' block runs later. The next block's *狭山市* and *大津市* leave out 大阪狭山市 (甲地 here) and
        ' 泉大津市 (特甲地 above), whose names contain them.
        If txt所在地.Text Like "*逗子市*" Or txt所在地.Text Like "*三浦郡葉山町*" Or txt所在地.Text Like "*府貝塚市*" Or txt所在地.Text Like "*泉佐野市*" Or txt所在地.Text Like "*富田林市*" Or txt所在地.Text Like "*柏原市*" Or txt所在地.Text Like "*羽曳野市*" Or txt所在地.Text Like "*藤井寺市*" Or txt所在地.Text Like "*大阪狭山市*" Or txt所在地.Text Like "*三島郡島本町*" Or txt所在地.Text Like "*泉南郡熊取町*" Or txt所在地.Text Like "*南河内郡美原町*" Or txt所在地.Text Like "*北九州市*" Or txt所在地.Text Like "*福岡市*" Then

            ' *府貝塚市* matches only when the name is preceded by 府, as in an address written with
            ' its prefecture. 貝塚市 written alone matches no pattern in any block and falls through
            ' to その他.
            txt級地区分.Text = "甲地"

        End If

        ' *福岡市* in the previous block also matches 上福岡市. An address in 上福岡市 is therefore set to 甲地
        ' first and then, because *上福岡市* is listed here, replaced with 乙地. In the same way, *大和市*
        ' also matches 東大和市, and both are listed here, so both give 乙地.
        If txt所在地.Text Like "*札幌市*" Or txt所在地.Text Like "*小樽市*" Or txt所在地.Text Like "*仙台市*" Or txt所在地.Text Like "*川越市*" Or txt所在地.Text Like "*川口市*" Or txt所在地.Text Like "*浦和市*" Or txt所在地.Text Like "*大宮市*" Or txt所在地.Text Like "*所沢市*" Or txt所在地.Text Like "*岩槻市*" Or (txt所在地.Text Like "*狭山市*" And Not txt所在地.Text Like "*大阪狭山市*") Or txt所在地.Text Like "*与野市*" Or txt所在地.Text Like "*草加市*" Or txt所在地.Text Like "*越谷市*" Or txt所在地.Text Like "*蕨市*" Or txt所在地.Text Like "*戸田市*" Or txt所在地.Text Like "*鳩ヶ谷市*" Or txt所在地.Text Like "*朝霞市*" Or txt所在地.Text Like "*志木市*" Or txt所在地.Text Like "*和光市*" Or txt所在地.Text Like "*新座市*" Or txt所在地.Text Like "*富士見市*" Or txt所在地.Text Like "*上福岡市*" Or txt所在地.Text Like "*入間郡大井町*" Or txt所在地.Text Like "*入間郡三芳町*" Or txt所在地.Text Like "*千葉市*" Or txt所在地.Text Like "*市川市*" Or txt所在地.Text Like "*船橋市*" Or txt所在地.Text Like "*松戸市*" Or txt所在地.Text Like "*習志野市*" Or txt所在地.Text Like "*柏市*" Or txt所在地.Text Like "*浦安市*" Or txt所在地.Text Like "*四街道市*" Or txt所在地.Text Like "*青梅市*" Or txt所在地.Text Like "*福生市*" Or txt所在地.Text Like "*東大和市*" Or txt所在地.Text Like "*清瀬市*" Or txt所在地.Text Like "*東久留米市*" Or txt所在地.Text Like "*武蔵村山市*" Or txt所在地.Text Like "*羽村市*" Or txt所在地.Text Like "*平塚市*" Or txt所在地.Text Like "*藤沢市*" Or txt所在地.Text Like "*小田原市*" Or txt所在地.Text Like "*茅ヶ崎市*" Or txt所在地.Text Like "*相模原市*" Or txt所在地.Text Like "*三浦市*" Or txt所在地.Text Like "*厚木市*" Or txt所在地.Text Like "*大和市*" Or txt所在地.Text Like "*伊勢原市*" Or txt所在地.Text Like "*海老名市*" Or txt所在地.Text Like "*座間市*" Or txt所在地.Text Like "*綾瀬市*" Or txt所在地.Text Like "*高座郡寒川町*" Or txt所在地.Text Like "*静岡市*" Or txt所在地.Text Like "*熱海市*" Or txt所在地.Text Like "*伊東市*" Or (txt所在地.Text Like "*大津市*" And Not txt所在地.Text Like "*泉大津市*") Or txt所在地.Text Like "*宇治市*" Or txt所在地.Text Like "*向日市*" Or txt所在地.Text Like "*長岡京市*" Or txt所在地.Text Like "*河内長野市*" Or txt所在地.Text Like "*泉南市*" Or txt所在地.Text Like "*阪南市*" Or txt所在地.Text Like "*泉南郡田尻町*" Or txt所在地.Text Like "*姫路市*" Or txt所在地.Text Like "*明石市*" Or txt所在地.Text Like "*三田市*" Or txt所在地.Text Like "*奈良市*" Or txt所在地.Text Like "*大和郡山市*" Or txt所在地.Text Like "*生駒市*" Or txt所在地.Text Like "*和歌山市*" Or txt所在地.Text Like "*岡山市*" Or txt所在地.Text Like "*広島市*" Or txt所在地.Text Like "*安芸郡府中町*" Or txt所在地.Text Like "*下関市*" Or txt所在地.Text Like "*久留米市*" Or txt所在地.Text Like "*飯塚市*" Or txt所在地.Text Like "*長崎市*" Then

            ' This is the last assignment of a named grade. Nothing after it can replace 乙地,
            ' because the next block runs only when none of the patterns above matched.
            txt級地区分.Text = "乙地"

        End If

        ' The condition is the negation of every pattern in the four blocks above, joined with
        ' And, and it must be kept in step with them. A name added above but not here would be set
        ' to its grade and then overwritten by その他. Here *狭山市* and *大津市* appear without the
        ' exceptions used above. The sets still line up because 大阪狭山市 and 泉大津市 are also excluded.
        ' An empty address matches no pattern and gives その他.
        If Not txt所在地.Text Like "東京都*区*" And Not txt所在地.Text Like "*八王子市*" And Not txt所在地.Text Like "*立川市*" And Not txt所在地.Text Like "*武蔵野市*" And Not txt所在地.Text Like "*三鷹市*" And Not txt所在地.Text Like "*府中市*" And Not txt所在地.Text Like "*昭島市*" And Not txt所在地.Text Like "*調布市*" And Not txt所在地.Text Like "*町田市*" And Not txt所在地.Text Like "*狛江市*" And Not txt所在地.Text Like "*多摩市*" And Not txt所在地.Text Like "*稲城市*" And Not txt所在地.Text Like "*小金井市*" And Not txt所在地.Text Like "*小平市*" And Not txt所在地.Text Like "*日野市*" And Not txt所在地.Text Like "*東村山市*" And Not txt所在地.Text Like "*国分寺市*" And Not txt所在地.Text Like "*国立市*" And Not txt所在地.Text Like "*田無市*" And Not txt所在地.Text Like "*保谷市*" And Not txt所在地.Text Like "*横浜市*" And Not txt所在地.Text Like "*川崎市*" And Not txt所在地.Text Like "*横須賀市*" And Not txt所在地.Text Like "*鎌倉市*" And Not txt所在地.Text Like "*名古屋市*" And Not txt所在地.Text Like "*京都市*" And Not txt所在地.Text Like "*大阪市*" And Not txt所在地.Text Like "*堺市*" And Not txt所在地.Text Like "*岸和田市*" And Not txt所在地.Text Like "*豊中市*" And Not txt所在地.Text Like "*池田市*" And Not txt所在地.Text Like "*吹田市*" And Not txt所在地.Text Like "*泉大津市*" And Not txt所在地.Text Like "*高槻市*" And Not txt所在地.Text Like "*守口市*" And Not txt所在地.Text Like "*枚方市*" And Not txt所在地.Text Like "*茨木市*" And Not txt所在地.Text Like "*八尾市*" And Not txt所在地.Text Like "*寝屋川市*" And Not txt所在地.Text Like "*松原市*" And Not txt所在地.Text Like "*大東市*" And Not txt所在地.Text Like "*和泉市*" And Not txt所在地.Text Like "*箕面市*" And Not txt所在地.Text Like "*門真市*" And Not txt所在地.Text Like "*摂津市*" And Not txt所在地.Text Like "*高石市*" And Not txt所在地.Text Like "*東大阪市*" And Not txt所在地.Text Like "*四条畷市*" And Not txt所在地.Text Like "*交野市*" And Not txt所在地.Text Like "*泉北郡忠岡町*" And Not txt所在地.Text Like "*逗子市*" And Not txt所在地.Text Like "*三浦郡葉山町*" And Not txt所在地.Text Like "*府貝塚市*" And Not txt所在地.Text Like "*泉佐野市*" And Not txt所在地.Text Like "*富田林市*" And Not txt所在地.Text Like "*柏原市*" And Not txt所在地.Text Like "*羽曳野市*" And Not txt所在地.Text Like "*藤井寺市*" And Not txt所在地.Text Like "*大阪狭山市*" And Not txt所在地.Text Like "*三島郡島本町*" And Not txt所在地.Text Like "*泉南郡熊取町*" And Not txt所在地.Text Like "*南河内郡美原町*" And Not txt所在地.Text Like "*北九州市*" And Not txt所在地.Text Like "*福岡市*" And Not txt所在地.Text Like "*札幌市*" And Not txt所在地.Text Like "*小樽市*" And Not txt所在地.Text Like "*仙台市*" And Not txt所在地.Text Like "*川越市*" And Not txt所在地.Text Like "*川口市*" And Not txt所在地.Text Like "*浦和市*" And Not txt所在地.Text Like "*大宮市*" And Not txt所在地.Text Like "*所沢市*" And Not txt所在地.Text Like "*岩槻市*" And Not txt所在地.Text Like "*狭山市*" And Not txt所在地.Text Like "*与野市*" And Not txt所在地.Text Like "*草加市*" And Not txt所在地.Text Like "*越谷市*" And Not txt所在地.Text Like "*蕨市*" And Not txt所在地.Text Like "*戸田市*" And Not txt所在地.Text Like "*鳩ヶ谷市*" And Not txt所在地.Text Like "*朝霞市*" And Not txt所在地.Text Like "*志木市*" And Not txt所在地.Text Like "*和光市*" And Not txt所在地.Text Like "*新座市*" And Not txt所在地.Text Like "*富士見市*" And Not txt所在地.Text Like "*上福岡市*" And Not txt所在地.Text Like "*入間郡大井町*" And Not txt所在地.Text Like "*入間郡三芳町*" And Not txt所在地.Text Like "*千葉市*" And Not txt所在地.Text Like "*市川市*" And Not txt所在地.Text Like "*船橋市*" And Not txt所在地.Text Like "*松戸市*" And Not txt所在地.Text Like "*習志野市*" And Not txt所在地.Text Like "*柏市*" And Not txt所在地.Text Like "*浦安市*" And Not txt所在地.Text Like "*四街道市*" And Not txt所在地.Text Like "*青梅市*" And Not txt所在地.Text Like "*福生市*" And Not txt所在地.Text Like "*東大和市*" And Not txt所在地.Text Like "*清瀬市*" And Not txt所在地.Text Like "*東久留米市*" And Not txt所在地.Text Like "*武蔵村山市*" And Not txt所在地.Text Like "*羽村市*" And Not txt所在地.Text Like "*平塚市*" And Not txt所在地.Text Like "*藤沢市*" And Not txt所在地.Text Like "*小田原市*" And Not txt所在地.Text Like "*茅ヶ崎市*" And Not txt所在地.Text Like "*相模原市*" And Not txt所在地.Text Like "*三浦市*" And Not txt所在地.Text Like "*厚木市*" And Not txt所在地.Text Like "*大和市*" And Not txt所在地.Text Like "*伊勢原市*" And Not txt所在地.Text Like "*海老名市*" And Not txt所在地.Text Like "*座間市*" And Not txt所在地.Text Like "*綾瀬市*" And Not txt所在地.Text Like "*高座郡寒川町*" And Not txt所在地.Text Like "*静岡市*" And Not txt所在地.Text Like "*熱海市*" And Not txt所在地.Text Like "*伊東市*" And Not txt所在地.Text Like "*大津市*" And Not txt所在地.Text Like "*宇治市*" And Not txt所在地.Text Like "*向日市*" And Not txt所在地.Text Like "*長岡京市*" And Not txt所在地.Text Like "*河内長野市*" And Not txt所在地.Text Like "*泉南市*" And Not txt所在地.Text Like "*阪南市*" And Not txt所在地.Text Like "*泉南郡田尻町*" And Not txt所在地.Text Like "*姫路市*" And Not txt所在地.Text Like "*明石市*" And Not txt所在地.Text Like "*三田市*" And Not txt所在地.Text Like "*奈良市*" And Not txt所在地.Text Like "*大和郡山市*" And Not txt所在地.Text Like "*生駒市*" And Not txt所在地.Text Like "*和歌山市*" And Not txt所在地.Text Like "*岡山市*" And Not txt所在地.Text Like "*広島市*" And Not txt所在地.Text Like "*安芸郡府中町*" And Not txt所在地.Text Like "*下関市*" And Not txt所在地.Text Like "*久留米市*" And Not txt所在地.Text Like "*飯塚市*" And Not txt所在地.Text Like "*長崎市*" Then

            ' For example, an address typed so far as 東京都, with no 区 yet, matches nothing and
            ' shows その他. Once 港区 is typed after it, the next TextChanged matches the first block
            ' and switches the field to 特別区.
            txt級地区分.Text = "その他"

        End If

    End Sub

End Class
