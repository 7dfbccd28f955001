Namespace 給与計算体験版DBDataSetTableAdapters
    
    Partial Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component
        
        Private _loginTableAdapter As LoginTableAdapter
        
        Private _sheet2__インポート_エラーTableAdapter As Sheet2__インポート_エラーTableAdapter
        
        Private _switchboard_ItemsTableAdapter As Switchboard_ItemsTableAdapter
        
        Private _tblHolidaysTableAdapter As tblHolidaysTableAdapter
        
        Private _tblHolidays1TableAdapter As tblHolidays1TableAdapter
        
        Private _tblStaffTableAdapter As tblStaffTableAdapter
        
        Private _tblWorkOrderTableAdapter As tblWorkOrderTableAdapter
        
        Private _tblWorkOrderDetailsTableAdapter As tblWorkOrderDetailsTableAdapter
        
        Private _zIPJISTableAdapter As ZIPJISTableAdapter
        
        Private _zstblDeleteOrderTableAdapter As zstblDeleteOrderTableAdapter
        
        Private _zstblPreloadFormsTableAdapter As zstblPreloadFormsTableAdapter
        
        Private _サービス実施者TableAdapter As サービス実施者TableAdapter
        
        Private _サービス実施者1TableAdapter As サービス実施者1TableAdapter
        
        Private _メールアドレスTableAdapter As メールアドレスTableAdapter
        
        Private _過不足金額TableAdapter As 過不足金額TableAdapter
        
        Private _介護区分TableAdapter As 介護区分TableAdapter
        
        Private _介護支援事業者TableAdapter As 介護支援事業者TableAdapter
        
        Private _管理者パスワードTableAdapter As 管理者パスワードTableAdapter
        
        Private _基本データTableAdapter As 基本データTableAdapter
        
        Private _基本給設定見直しTableAdapter As 基本給設定見直しTableAdapter
        
        Private _給与TableAdapter As 給与TableAdapter
        
        Private _給与所得の源泉徴収税額日額表TableAdapter As 給与所得の源泉徴収税額日額表TableAdapter
        
        Private _給与所得の源泉徴収税額表_月額表_TableAdapter As 給与所得の源泉徴収税額表_月額表_TableAdapter
        
        Private _給与所得の源泉徴収税額表日額表TableAdapter As 給与所得の源泉徴収税額表日額表TableAdapter
        
        Private _給与所得控除後の給与等の金額表TableAdapter As 給与所得控除後の給与等の金額表TableAdapter
        
        Private _給与賞与シミュレーションATableAdapter As 給与賞与シミュレーションATableAdapter
        
        Private _給与賞与シミュレーションBTableAdapter As 給与賞与シミュレーションBTableAdapter
        
        Private _給与賞与年調関連TableAdapter As 給与賞与年調関連TableAdapter
        
        Private _居宅介護支援事業者TableAdapter As 居宅介護支援事業者TableAdapter
        
        Private _健康保険料額表TableAdapter As 健康保険料額表TableAdapter
        
        Private _源泉徴収税額TableAdapter As 源泉徴収税額TableAdapter
        
        Private _源泉徴収票TableAdapter As 源泉徴収票TableAdapter
        
        Private _雇用保険料額表TableAdapter As 雇用保険料額表TableAdapter
        
        Private _雇用保険料率TableAdapter As 雇用保険料率TableAdapter
        
        Private _厚生年金保険料額表TableAdapter As 厚生年金保険料額表TableAdapter
        
        Private _資格TableAdapter As 資格TableAdapter
        
        Private _事業者登録TableAdapter As 事業者登録TableAdapter
        
        Private _時間帯開始TableAdapter As 時間帯開始TableAdapter
        
        Private _時間帯終了TableAdapter As 時間帯終了TableAdapter
        
        Private _実施年月TableAdapter As 実施年月TableAdapter
        
        Private _集計表TableAdapter As 集計表TableAdapter
        
        Private _住宅借入金特別控除TableAdapter As 住宅借入金特別控除TableAdapter
        
        Private _初任給基準表1TableAdapter As 初任給基準表1TableAdapter
        
        Private _初任給基準表2TableAdapter As 初任給基準表2TableAdapter
        
        Private _初任給基準表3TableAdapter As 初任給基準表3TableAdapter
        
        Private _初任給基準表4TableAdapter As 初任給基準表4TableAdapter
        
        Private _初任給基準表5TableAdapter As 初任給基準表5TableAdapter
        
        Private _初任給基準表6TableAdapter As 初任給基準表6TableAdapter
        
        Private _初任給基準表7TableAdapter As 初任給基準表7TableAdapter
        
        Private _初任給基準表8TableAdapter As 初任給基準表8TableAdapter
        
        Private _昭和年号TableAdapter As 昭和年号TableAdapter
        
        Private _賞与TableAdapter As 賞与TableAdapter
        
        Private _賞与に対する源泉徴収税額の算出率の表TableAdapter As 賞与に対する源泉徴収税額の算出率の表TableAdapter
        
        Private _賞与支給年月TableAdapter As 賞与支給年月TableAdapter
        
        Private _職種別職務グレード表TableAdapter As 職種別職務グレード表TableAdapter
        
        Private _大正年号TableAdapter As 大正年号TableAdapter
        
        Private _貼り付けエラーTableAdapter As 貼り付けエラーTableAdapter
        
        Private _都道府県別健康保険料率TableAdapter As 都道府県別健康保険料率TableAdapter
        
        Private _年末調整のための所得税額TableAdapter As 年末調整のための所得税額TableAdapter
        
        Private _年齢給TableAdapter As 年齢給TableAdapter
        
        Private _能力給TableAdapter As 能力給TableAdapter
        
        Private _配偶者特別控除額TableAdapter As 配偶者特別控除額TableAdapter
        
        Private _配偶者特別控除申告書TableAdapter As 配偶者特別控除申告書TableAdapter
        
        Private _非課税給与TableAdapter As 非課税給与TableAdapter
        
        Private _標準在級年数表TableAdapter As 標準在級年数表TableAdapter
        
        Private _扶養控除TableAdapter As 扶養控除TableAdapter
        
        Private _扶養控除サブTableAdapter As 扶養控除サブTableAdapter
        
        Private _編集対象TableAdapter As 編集対象TableAdapter
        
        Private _保険料控除申告書TableAdapter As 保険料控除申告書TableAdapter
        
        Private _明治年号TableAdapter As 明治年号TableAdapter
        
        Private _郵便番号TableAdapter As 郵便番号TableAdapter
        
        Private _利用日TableAdapter As 利用日TableAdapter
        
        Private _connection As Global.System.Data.IDbConnection
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public Property Connection() As Global.System.Data.IDbConnection
            Get
                If (Not (Me._connection) Is Nothing) Then
                    Return Me._connection
                End If
                If ((Not (Me._loginTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._loginTableAdapter.Connection) Is Nothing)) Then
                    Return Me._loginTableAdapter.Connection
                End If
                If ((Not (Me._sheet2__インポート_エラーTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._sheet2__インポート_エラーTableAdapter.Connection) Is Nothing)) Then
                    Return Me._sheet2__インポート_エラーTableAdapter.Connection
                End If
                If ((Not (Me._switchboard_ItemsTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._switchboard_ItemsTableAdapter.Connection) Is Nothing)) Then
                    Return Me._switchboard_ItemsTableAdapter.Connection
                End If
                If ((Not (Me._tblHolidaysTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tblHolidaysTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tblHolidaysTableAdapter.Connection
                End If
                If ((Not (Me._tblHolidays1TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tblHolidays1TableAdapter.Connection) Is Nothing)) Then
                    Return Me._tblHolidays1TableAdapter.Connection
                End If
                If ((Not (Me._tblStaffTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tblStaffTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tblStaffTableAdapter.Connection
                End If
                If ((Not (Me._tblWorkOrderTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tblWorkOrderTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tblWorkOrderTableAdapter.Connection
                End If
                If ((Not (Me._tblWorkOrderDetailsTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tblWorkOrderDetailsTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tblWorkOrderDetailsTableAdapter.Connection
                End If
                If ((Not (Me._zIPJISTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._zIPJISTableAdapter.Connection) Is Nothing)) Then
                    Return Me._zIPJISTableAdapter.Connection
                End If
                If ((Not (Me._zstblDeleteOrderTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._zstblDeleteOrderTableAdapter.Connection) Is Nothing)) Then
                    Return Me._zstblDeleteOrderTableAdapter.Connection
                End If
                If ((Not (Me._zstblPreloadFormsTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._zstblPreloadFormsTableAdapter.Connection) Is Nothing)) Then
                    Return Me._zstblPreloadFormsTableAdapter.Connection
                End If
                If ((Not (Me._サービス実施者TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._サービス実施者TableAdapter.Connection) Is Nothing)) Then
                    Return Me._サービス実施者TableAdapter.Connection
                End If
                If ((Not (Me._サービス実施者1TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._サービス実施者1TableAdapter.Connection) Is Nothing)) Then
                    Return Me._サービス実施者1TableAdapter.Connection
                End If
                If ((Not (Me._メールアドレスTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._メールアドレスTableAdapter.Connection) Is Nothing)) Then
                    Return Me._メールアドレスTableAdapter.Connection
                End If
                If ((Not (Me._過不足金額TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._過不足金額TableAdapter.Connection) Is Nothing)) Then
                    Return Me._過不足金額TableAdapter.Connection
                End If
                If ((Not (Me._介護区分TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._介護区分TableAdapter.Connection) Is Nothing)) Then
                    Return Me._介護区分TableAdapter.Connection
                End If
                If ((Not (Me._介護支援事業者TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._介護支援事業者TableAdapter.Connection) Is Nothing)) Then
                    Return Me._介護支援事業者TableAdapter.Connection
                End If
                If ((Not (Me._管理者パスワードTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._管理者パスワードTableAdapter.Connection) Is Nothing)) Then
                    Return Me._管理者パスワードTableAdapter.Connection
                End If
                If ((Not (Me._基本データTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._基本データTableAdapter.Connection) Is Nothing)) Then
                    Return Me._基本データTableAdapter.Connection
                End If
                If ((Not (Me._基本給設定見直しTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._基本給設定見直しTableAdapter.Connection) Is Nothing)) Then
                    Return Me._基本給設定見直しTableAdapter.Connection
                End If
                If ((Not (Me._給与TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._給与TableAdapter.Connection) Is Nothing)) Then
                    Return Me._給与TableAdapter.Connection
                End If
                If ((Not (Me._給与所得の源泉徴収税額日額表TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._給与所得の源泉徴収税額日額表TableAdapter.Connection) Is Nothing)) Then
                    Return Me._給与所得の源泉徴収税額日額表TableAdapter.Connection
                End If
                If ((Not (Me._給与所得の源泉徴収税額表_月額表_TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._給与所得の源泉徴収税額表_月額表_TableAdapter.Connection) Is Nothing)) Then
                    Return Me._給与所得の源泉徴収税額表_月額表_TableAdapter.Connection
                End If
                If ((Not (Me._給与所得の源泉徴収税額表日額表TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._給与所得の源泉徴収税額表日額表TableAdapter.Connection) Is Nothing)) Then
                    Return Me._給与所得の源泉徴収税額表日額表TableAdapter.Connection
                End If
                If ((Not (Me._給与所得控除後の給与等の金額表TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._給与所得控除後の給与等の金額表TableAdapter.Connection) Is Nothing)) Then
                    Return Me._給与所得控除後の給与等の金額表TableAdapter.Connection
                End If
                If ((Not (Me._給与賞与シミュレーションATableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._給与賞与シミュレーションATableAdapter.Connection) Is Nothing)) Then
                    Return Me._給与賞与シミュレーションATableAdapter.Connection
                End If
                If ((Not (Me._給与賞与シミュレーションBTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._給与賞与シミュレーションBTableAdapter.Connection) Is Nothing)) Then
                    Return Me._給与賞与シミュレーションBTableAdapter.Connection
                End If
                If ((Not (Me._給与賞与年調関連TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._給与賞与年調関連TableAdapter.Connection) Is Nothing)) Then
                    Return Me._給与賞与年調関連TableAdapter.Connection
                End If
                If ((Not (Me._居宅介護支援事業者TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._居宅介護支援事業者TableAdapter.Connection) Is Nothing)) Then
                    Return Me._居宅介護支援事業者TableAdapter.Connection
                End If
                If ((Not (Me._健康保険料額表TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._健康保険料額表TableAdapter.Connection) Is Nothing)) Then
                    Return Me._健康保険料額表TableAdapter.Connection
                End If
                If ((Not (Me._源泉徴収税額TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._源泉徴収税額TableAdapter.Connection) Is Nothing)) Then
                    Return Me._源泉徴収税額TableAdapter.Connection
                End If
                If ((Not (Me._源泉徴収票TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._源泉徴収票TableAdapter.Connection) Is Nothing)) Then
                    Return Me._源泉徴収票TableAdapter.Connection
                End If
                If ((Not (Me._雇用保険料額表TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._雇用保険料額表TableAdapter.Connection) Is Nothing)) Then
                    Return Me._雇用保険料額表TableAdapter.Connection
                End If
                If ((Not (Me._雇用保険料率TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._雇用保険料率TableAdapter.Connection) Is Nothing)) Then
                    Return Me._雇用保険料率TableAdapter.Connection
                End If
                If ((Not (Me._厚生年金保険料額表TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._厚生年金保険料額表TableAdapter.Connection) Is Nothing)) Then
                    Return Me._厚生年金保険料額表TableAdapter.Connection
                End If
                If ((Not (Me._資格TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._資格TableAdapter.Connection) Is Nothing)) Then
                    Return Me._資格TableAdapter.Connection
                End If
                If ((Not (Me._事業者登録TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._事業者登録TableAdapter.Connection) Is Nothing)) Then
                    Return Me._事業者登録TableAdapter.Connection
                End If
                If ((Not (Me._時間帯開始TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._時間帯開始TableAdapter.Connection) Is Nothing)) Then
                    Return Me._時間帯開始TableAdapter.Connection
                End If
                If ((Not (Me._時間帯終了TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._時間帯終了TableAdapter.Connection) Is Nothing)) Then
                    Return Me._時間帯終了TableAdapter.Connection
                End If
                If ((Not (Me._実施年月TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._実施年月TableAdapter.Connection) Is Nothing)) Then
                    Return Me._実施年月TableAdapter.Connection
                End If
                If ((Not (Me._集計表TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._集計表TableAdapter.Connection) Is Nothing)) Then
                    Return Me._集計表TableAdapter.Connection
                End If
                If ((Not (Me._住宅借入金特別控除TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._住宅借入金特別控除TableAdapter.Connection) Is Nothing)) Then
                    Return Me._住宅借入金特別控除TableAdapter.Connection
                End If
                If ((Not (Me._初任給基準表1TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._初任給基準表1TableAdapter.Connection) Is Nothing)) Then
                    Return Me._初任給基準表1TableAdapter.Connection
                End If
                If ((Not (Me._初任給基準表2TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._初任給基準表2TableAdapter.Connection) Is Nothing)) Then
                    Return Me._初任給基準表2TableAdapter.Connection
                End If
                If ((Not (Me._初任給基準表3TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._初任給基準表3TableAdapter.Connection) Is Nothing)) Then
                    Return Me._初任給基準表3TableAdapter.Connection
                End If
                If ((Not (Me._初任給基準表4TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._初任給基準表4TableAdapter.Connection) Is Nothing)) Then
                    Return Me._初任給基準表4TableAdapter.Connection
                End If
                If ((Not (Me._初任給基準表5TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._初任給基準表5TableAdapter.Connection) Is Nothing)) Then
                    Return Me._初任給基準表5TableAdapter.Connection
                End If
                If ((Not (Me._初任給基準表6TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._初任給基準表6TableAdapter.Connection) Is Nothing)) Then
                    Return Me._初任給基準表6TableAdapter.Connection
                End If
                If ((Not (Me._初任給基準表7TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._初任給基準表7TableAdapter.Connection) Is Nothing)) Then
                    Return Me._初任給基準表7TableAdapter.Connection
                End If
                If ((Not (Me._初任給基準表8TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._初任給基準表8TableAdapter.Connection) Is Nothing)) Then
                    Return Me._初任給基準表8TableAdapter.Connection
                End If
                If ((Not (Me._昭和年号TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._昭和年号TableAdapter.Connection) Is Nothing)) Then
                    Return Me._昭和年号TableAdapter.Connection
                End If
                If ((Not (Me._賞与TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._賞与TableAdapter.Connection) Is Nothing)) Then
                    Return Me._賞与TableAdapter.Connection
                End If
                If ((Not (Me._賞与に対する源泉徴収税額の算出率の表TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._賞与に対する源泉徴収税額の算出率の表TableAdapter.Connection) Is Nothing)) Then
                    Return Me._賞与に対する源泉徴収税額の算出率の表TableAdapter.Connection
                End If
                If ((Not (Me._賞与支給年月TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._賞与支給年月TableAdapter.Connection) Is Nothing)) Then
                    Return Me._賞与支給年月TableAdapter.Connection
                End If
                If ((Not (Me._職種別職務グレード表TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._職種別職務グレード表TableAdapter.Connection) Is Nothing)) Then
                    Return Me._職種別職務グレード表TableAdapter.Connection
                End If
                If ((Not (Me._大正年号TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._大正年号TableAdapter.Connection) Is Nothing)) Then
                    Return Me._大正年号TableAdapter.Connection
                End If
                If ((Not (Me._貼り付けエラーTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._貼り付けエラーTableAdapter.Connection) Is Nothing)) Then
                    Return Me._貼り付けエラーTableAdapter.Connection
                End If
                If ((Not (Me._都道府県別健康保険料率TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._都道府県別健康保険料率TableAdapter.Connection) Is Nothing)) Then
                    Return Me._都道府県別健康保険料率TableAdapter.Connection
                End If
                If ((Not (Me._年末調整のための所得税額TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._年末調整のための所得税額TableAdapter.Connection) Is Nothing)) Then
                    Return Me._年末調整のための所得税額TableAdapter.Connection
                End If
                If ((Not (Me._年齢給TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._年齢給TableAdapter.Connection) Is Nothing)) Then
                    Return Me._年齢給TableAdapter.Connection
                End If
                If ((Not (Me._能力給TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._能力給TableAdapter.Connection) Is Nothing)) Then
                    Return Me._能力給TableAdapter.Connection
                End If
                If ((Not (Me._配偶者特別控除額TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._配偶者特別控除額TableAdapter.Connection) Is Nothing)) Then
                    Return Me._配偶者特別控除額TableAdapter.Connection
                End If
                If ((Not (Me._配偶者特別控除申告書TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._配偶者特別控除申告書TableAdapter.Connection) Is Nothing)) Then
                    Return Me._配偶者特別控除申告書TableAdapter.Connection
                End If
                If ((Not (Me._非課税給与TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._非課税給与TableAdapter.Connection) Is Nothing)) Then
                    Return Me._非課税給与TableAdapter.Connection
                End If
                If ((Not (Me._標準在級年数表TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._標準在級年数表TableAdapter.Connection) Is Nothing)) Then
                    Return Me._標準在級年数表TableAdapter.Connection
                End If
                If ((Not (Me._扶養控除TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._扶養控除TableAdapter.Connection) Is Nothing)) Then
                    Return Me._扶養控除TableAdapter.Connection
                End If
                If ((Not (Me._扶養控除サブTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._扶養控除サブTableAdapter.Connection) Is Nothing)) Then
                    Return Me._扶養控除サブTableAdapter.Connection
                End If
                If ((Not (Me._編集対象TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._編集対象TableAdapter.Connection) Is Nothing)) Then
                    Return Me._編集対象TableAdapter.Connection
                End If
                If ((Not (Me._保険料控除申告書TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._保険料控除申告書TableAdapter.Connection) Is Nothing)) Then
                    Return Me._保険料控除申告書TableAdapter.Connection
                End If
                If ((Not (Me._明治年号TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._明治年号TableAdapter.Connection) Is Nothing)) Then
                    Return Me._明治年号TableAdapter.Connection
                End If
                If ((Not (Me._郵便番号TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._郵便番号TableAdapter.Connection) Is Nothing)) Then
                    Return Me._郵便番号TableAdapter.Connection
                End If
                If ((Not (Me._利用日TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._利用日TableAdapter.Connection) Is Nothing)) Then
                    Return Me._利用日TableAdapter.Connection
                End If
                Return Nothing
            End Get
            Set
                Me._connection = value
            End Set
        End Property
        
    End Class
End Namespace
