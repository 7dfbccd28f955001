Option Strict Off
Option Explicit On

Namespace 給与計算体験版DBDataSetTableAdapters
    
    Partial Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.ComponentModel.BrowsableAttribute(false)>  _
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TableAdapterInstanceCount() As Integer
            Get
                Dim count As Integer = 0
                If (Not (Me._loginTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._sheet2__インポート_エラーTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._switchboard_ItemsTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tblHolidaysTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tblHolidays1TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tblStaffTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tblWorkOrderTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tblWorkOrderDetailsTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._zIPJISTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._zstblDeleteOrderTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._zstblPreloadFormsTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._サービス実施者TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._サービス実施者1TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._メールアドレスTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._過不足金額TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._介護区分TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._介護支援事業者TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._管理者パスワードTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._基本データTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._基本給設定見直しTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._給与TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._給与所得の源泉徴収税額日額表TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._給与所得の源泉徴収税額表_月額表_TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._給与所得の源泉徴収税額表日額表TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._給与所得控除後の給与等の金額表TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._給与賞与シミュレーションATableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._給与賞与シミュレーションBTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._給与賞与年調関連TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._居宅介護支援事業者TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._健康保険料額表TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._源泉徴収税額TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._源泉徴収票TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._雇用保険料額表TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._雇用保険料率TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._厚生年金保険料額表TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._資格TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._事業者登録TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._時間帯開始TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._時間帯終了TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._実施年月TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._集計表TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._住宅借入金特別控除TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._初任給基準表1TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._初任給基準表2TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._初任給基準表3TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._初任給基準表4TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._初任給基準表5TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._初任給基準表6TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._初任給基準表7TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._初任給基準表8TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._昭和年号TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._賞与TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._賞与に対する源泉徴収税額の算出率の表TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._賞与支給年月TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._職種別職務グレード表TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._大正年号TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._貼り付けエラーTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._都道府県別健康保険料率TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._年末調整のための所得税額TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._年齢給TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._能力給TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._配偶者特別控除額TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._配偶者特別控除申告書TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._非課税給与TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._標準在級年数表TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._扶養控除TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._扶養控除サブTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._編集対象TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._保険料控除申告書TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._明治年号TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._郵便番号TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._利用日TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                Return count
            End Get
        End Property
        
    End Class
    
End Namespace
