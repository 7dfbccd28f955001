Namespace 給与計算体験版DBDataSetTableAdapters
    
    Partial Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function UpdateAll(ByVal dataSet As 給与計算体験版DBDataSet) As Integer
            If (dataSet Is Nothing) Then
                Throw New Global.System.ArgumentNullException("dataSet")
            End If
            If (dataSet.HasChanges = false) Then
                Return 0
            End If
            If ((Not (Me._loginTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._loginTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter は同一の接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._sheet2__インポート_エラーTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._sheet2__インポート_エラーTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter は同一の接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._switchboard_ItemsTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._switchboard_ItemsTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter は同一の接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._tblHolidaysTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tblHolidaysTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter は同一の接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._tblHolidays1TableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tblHolidays1TableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter は同一の接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._tblStaffTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tblStaffTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter は同一の接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._tblWorkOrderTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tblWorkOrderTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter は同一の接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._tblWorkOrderDetailsTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tblWorkOrderDetailsTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter は同一の接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._zIPJISTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._zIPJISTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter は同一の接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._zstblDeleteOrderTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._zstblDeleteOrderTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter は同一の接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._zstblPreloadFormsTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._zstblPreloadFormsTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter は同一の接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._サービス実施者TableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._サービス実施者TableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter は同一の接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._サービス実施者1TableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._サービス実施者1TableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter は同一の接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._メールアドレスTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._メールアドレスTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter は同一の接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._過不足金額TableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._過不足金額TableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter は同一の接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._介護区分TableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._介護区分TableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter は同一の接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._介護支援事業者TableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._介護支援事業者TableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter は同一の接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._管理者パスワードTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._管理者パスワードTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter は同一の接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._基本データTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._基本データTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter は同一の接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._基本給設定見直しTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._基本給設定見直しTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter は同一の接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._給与TableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._給与TableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter は同一の接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._給与所得の源泉徴収税額日額表TableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._給与所得の源泉徴収税額日額表TableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter は同一の接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._給与所得の源泉徴収税額表_月額表_TableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._給与所得の源泉徴収税額表_月額表_TableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter は同一の接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._給与所得の源泉徴収税額表日額表TableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._給与所得の源泉徴収税額表日額表TableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter は同一の接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._給与所得控除後の給与等の金額表TableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._給与所得控除後の給与等の金額表TableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter は同一の接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._給与賞与シミュレーションATableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._給与賞与シミュレーションATableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter は同一の接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._給与賞与シミュレーションBTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._給与賞与シミュレーションBTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter は同一の接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._給与賞与年調関連TableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._給与賞与年調関連TableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter は同一の接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._居宅介護支援事業者TableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._居宅介護支援事業者TableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter は同一の接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._健康保険料額表TableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._健康保険料額表TableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter は同一の接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._源泉徴収税額TableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._源泉徴収税額TableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter は同一の接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._源泉徴収票TableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._源泉徴収票TableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter は同一の接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._雇用保険料額表TableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._雇用保険料額表TableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter は同一の接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._雇用保険料率TableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._雇用保険料率TableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter は同一の接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._厚生年金保険料額表TableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._厚生年金保険料額表TableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter は同一の接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._資格TableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._資格TableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter は同一の接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._事業者登録TableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._事業者登録TableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter は同一の接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._時間帯開始TableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._時間帯開始TableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter は同一の接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._時間帯終了TableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._時間帯終了TableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter は同一の接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._実施年月TableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._実施年月TableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter は同一の接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._集計表TableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._集計表TableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter は同一の接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._住宅借入金特別控除TableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._住宅借入金特別控除TableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter は同一の接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._初任給基準表1TableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._初任給基準表1TableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter は同一の接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._初任給基準表2TableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._初任給基準表2TableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter は同一の接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._初任給基準表3TableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._初任給基準表3TableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter は同一の接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._初任給基準表4TableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._初任給基準表4TableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter は同一の接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._初任給基準表5TableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._初任給基準表5TableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter は同一の接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._初任給基準表6TableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._初任給基準表6TableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter は同一の接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._初任給基準表7TableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._初任給基準表7TableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter は同一の接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._初任給基準表8TableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._初任給基準表8TableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter は同一の接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._昭和年号TableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._昭和年号TableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter は同一の接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._賞与TableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._賞与TableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter は同一の接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._賞与に対する源泉徴収税額の算出率の表TableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._賞与に対する源泉徴収税額の算出率の表TableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter は同一の接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._賞与支給年月TableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._賞与支給年月TableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter は同一の接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._職種別職務グレード表TableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._職種別職務グレード表TableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter は同一の接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._大正年号TableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._大正年号TableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter は同一の接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._貼り付けエラーTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._貼り付けエラーTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter は同一の接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._都道府県別健康保険料率TableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._都道府県別健康保険料率TableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter は同一の接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._年末調整のための所得税額TableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._年末調整のための所得税額TableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter は同一の接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._年齢給TableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._年齢給TableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter は同一の接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._能力給TableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._能力給TableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter は同一の接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._配偶者特別控除額TableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._配偶者特別控除額TableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter は同一の接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._配偶者特別控除申告書TableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._配偶者特別控除申告書TableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter は同一の接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._非課税給与TableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._非課税給与TableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter は同一の接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._標準在級年数表TableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._標準在級年数表TableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter は同一の接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._扶養控除TableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._扶養控除TableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter は同一の接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._扶養控除サブTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._扶養控除サブTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter は同一の接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._編集対象TableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._編集対象TableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter は同一の接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._保険料控除申告書TableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._保険料控除申告書TableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter は同一の接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._明治年号TableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._明治年号TableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter は同一の接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._郵便番号TableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._郵便番号TableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter は同一の接続文字列を使用する必要があります。")
            End If
            If ((Not (Me._利用日TableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._利用日TableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("TableAdapterManager で管理されるすべての TableAdapter は同一の接続文字列を使用する必要があります。")
            End If
            Dim workConnection As Global.System.Data.IDbConnection = Me.Connection
            If (workConnection Is Nothing) Then
                Throw New Global.System.ApplicationException("TableAdapterManager には接続情報がありません。それぞれの TableAdapterManager TableAdapter プロパティを有効な TableAdapter インスタンスに設定してください。")
            End If
            Dim workConnOpened As Boolean = false
            If ((workConnection.State And Global.System.Data.ConnectionState.Broken)  _
                        = Global.System.Data.ConnectionState.Broken) Then
                workConnection.Close
            End If
            If (workConnection.State = Global.System.Data.ConnectionState.Closed) Then
                workConnection.Open
                workConnOpened = true
            End If
            Dim workTransaction As Global.System.Data.IDbTransaction = workConnection.BeginTransaction
            If (workTransaction Is Nothing) Then
                Throw New Global.System.ApplicationException("トランザクションを開始できません。現在のデータ接続がトランザクションをサポートしていないか、または現在の状態がトランザクションの開始を許可していません。")
            End If
            Dim allChangedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow) = New Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)
            Dim allAddedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow) = New Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)
            Dim adaptersWithAcceptChangesDuringUpdate As Global.System.Collections.Generic.List(Of Global.System.Data.Common.DataAdapter) = New Global.System.Collections.Generic.List(Of Global.System.Data.Common.DataAdapter)
            Dim revertConnections As Global.System.Collections.Generic.Dictionary(Of Object, Global.System.Data.IDbConnection) = New Global.System.Collections.Generic.Dictionary(Of Object, Global.System.Data.IDbConnection)
            Dim result As Integer = 0
            Dim backupDataSet As Global.System.Data.DataSet = Nothing
            If Me.BackupDataSetBeforeUpdate Then
                backupDataSet = New Global.System.Data.DataSet
                backupDataSet.Merge(dataSet)
            End If
            Try 
                '---- Prepare for update -----------
                If (Not (Me._loginTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._loginTableAdapter, Me._loginTableAdapter.Connection)
                    Me._loginTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._loginTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._loginTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._loginTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._loginTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._sheet2__インポート_エラーTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._sheet2__インポート_エラーTableAdapter, Me._sheet2__インポート_エラーTableAdapter.Connection)
                    Me._sheet2__インポート_エラーTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._sheet2__インポート_エラーTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._sheet2__インポート_エラーTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._sheet2__インポート_エラーTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._sheet2__インポート_エラーTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._switchboard_ItemsTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._switchboard_ItemsTableAdapter, Me._switchboard_ItemsTableAdapter.Connection)
                    Me._switchboard_ItemsTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._switchboard_ItemsTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._switchboard_ItemsTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._switchboard_ItemsTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._switchboard_ItemsTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tblHolidaysTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tblHolidaysTableAdapter, Me._tblHolidaysTableAdapter.Connection)
                    Me._tblHolidaysTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._tblHolidaysTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._tblHolidaysTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tblHolidaysTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tblHolidaysTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tblHolidays1TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tblHolidays1TableAdapter, Me._tblHolidays1TableAdapter.Connection)
                    Me._tblHolidays1TableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._tblHolidays1TableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._tblHolidays1TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tblHolidays1TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tblHolidays1TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tblStaffTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tblStaffTableAdapter, Me._tblStaffTableAdapter.Connection)
                    Me._tblStaffTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._tblStaffTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._tblStaffTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tblStaffTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tblStaffTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tblWorkOrderTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tblWorkOrderTableAdapter, Me._tblWorkOrderTableAdapter.Connection)
                    Me._tblWorkOrderTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._tblWorkOrderTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._tblWorkOrderTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tblWorkOrderTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tblWorkOrderTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tblWorkOrderDetailsTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tblWorkOrderDetailsTableAdapter, Me._tblWorkOrderDetailsTableAdapter.Connection)
                    Me._tblWorkOrderDetailsTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._tblWorkOrderDetailsTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._tblWorkOrderDetailsTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tblWorkOrderDetailsTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tblWorkOrderDetailsTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._zIPJISTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._zIPJISTableAdapter, Me._zIPJISTableAdapter.Connection)
                    Me._zIPJISTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._zIPJISTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._zIPJISTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._zIPJISTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._zIPJISTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._zstblDeleteOrderTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._zstblDeleteOrderTableAdapter, Me._zstblDeleteOrderTableAdapter.Connection)
                    Me._zstblDeleteOrderTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._zstblDeleteOrderTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._zstblDeleteOrderTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._zstblDeleteOrderTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._zstblDeleteOrderTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._zstblPreloadFormsTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._zstblPreloadFormsTableAdapter, Me._zstblPreloadFormsTableAdapter.Connection)
                    Me._zstblPreloadFormsTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._zstblPreloadFormsTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._zstblPreloadFormsTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._zstblPreloadFormsTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._zstblPreloadFormsTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._サービス実施者TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._サービス実施者TableAdapter, Me._サービス実施者TableAdapter.Connection)
                    Me._サービス実施者TableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._サービス実施者TableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._サービス実施者TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._サービス実施者TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._サービス実施者TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._サービス実施者1TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._サービス実施者1TableAdapter, Me._サービス実施者1TableAdapter.Connection)
                    Me._サービス実施者1TableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._サービス実施者1TableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._サービス実施者1TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._サービス実施者1TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._サービス実施者1TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._メールアドレスTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._メールアドレスTableAdapter, Me._メールアドレスTableAdapter.Connection)
                    Me._メールアドレスTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._メールアドレスTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._メールアドレスTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._メールアドレスTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._メールアドレスTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._過不足金額TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._過不足金額TableAdapter, Me._過不足金額TableAdapter.Connection)
                    Me._過不足金額TableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._過不足金額TableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._過不足金額TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._過不足金額TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._過不足金額TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._介護区分TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._介護区分TableAdapter, Me._介護区分TableAdapter.Connection)
                    Me._介護区分TableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._介護区分TableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._介護区分TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._介護区分TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._介護区分TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._介護支援事業者TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._介護支援事業者TableAdapter, Me._介護支援事業者TableAdapter.Connection)
                    Me._介護支援事業者TableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._介護支援事業者TableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._介護支援事業者TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._介護支援事業者TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._介護支援事業者TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._管理者パスワードTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._管理者パスワードTableAdapter, Me._管理者パスワードTableAdapter.Connection)
                    Me._管理者パスワードTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._管理者パスワードTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._管理者パスワードTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._管理者パスワードTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._管理者パスワードTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._基本データTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._基本データTableAdapter, Me._基本データTableAdapter.Connection)
                    Me._基本データTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._基本データTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._基本データTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._基本データTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._基本データTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._基本給設定見直しTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._基本給設定見直しTableAdapter, Me._基本給設定見直しTableAdapter.Connection)
                    Me._基本給設定見直しTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._基本給設定見直しTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._基本給設定見直しTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._基本給設定見直しTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._基本給設定見直しTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._給与TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._給与TableAdapter, Me._給与TableAdapter.Connection)
                    Me._給与TableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._給与TableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._給与TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._給与TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._給与TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._給与所得の源泉徴収税額日額表TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._給与所得の源泉徴収税額日額表TableAdapter, Me._給与所得の源泉徴収税額日額表TableAdapter.Connection)
                    Me._給与所得の源泉徴収税額日額表TableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._給与所得の源泉徴収税額日額表TableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._給与所得の源泉徴収税額日額表TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._給与所得の源泉徴収税額日額表TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._給与所得の源泉徴収税額日額表TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._給与所得の源泉徴収税額表_月額表_TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._給与所得の源泉徴収税額表_月額表_TableAdapter, Me._給与所得の源泉徴収税額表_月額表_TableAdapter.Connection)
                    Me._給与所得の源泉徴収税額表_月額表_TableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._給与所得の源泉徴収税額表_月額表_TableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._給与所得の源泉徴収税額表_月額表_TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._給与所得の源泉徴収税額表_月額表_TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._給与所得の源泉徴収税額表_月額表_TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._給与所得の源泉徴収税額表日額表TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._給与所得の源泉徴収税額表日額表TableAdapter, Me._給与所得の源泉徴収税額表日額表TableAdapter.Connection)
                    Me._給与所得の源泉徴収税額表日額表TableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._給与所得の源泉徴収税額表日額表TableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._給与所得の源泉徴収税額表日額表TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._給与所得の源泉徴収税額表日額表TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._給与所得の源泉徴収税額表日額表TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._給与所得控除後の給与等の金額表TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._給与所得控除後の給与等の金額表TableAdapter, Me._給与所得控除後の給与等の金額表TableAdapter.Connection)
                    Me._給与所得控除後の給与等の金額表TableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._給与所得控除後の給与等の金額表TableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._給与所得控除後の給与等の金額表TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._給与所得控除後の給与等の金額表TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._給与所得控除後の給与等の金額表TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._給与賞与シミュレーションATableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._給与賞与シミュレーションATableAdapter, Me._給与賞与シミュレーションATableAdapter.Connection)
                    Me._給与賞与シミュレーションATableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._給与賞与シミュレーションATableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._給与賞与シミュレーションATableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._給与賞与シミュレーションATableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._給与賞与シミュレーションATableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._給与賞与シミュレーションBTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._給与賞与シミュレーションBTableAdapter, Me._給与賞与シミュレーションBTableAdapter.Connection)
                    Me._給与賞与シミュレーションBTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._給与賞与シミュレーションBTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._給与賞与シミュレーションBTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._給与賞与シミュレーションBTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._給与賞与シミュレーションBTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._給与賞与年調関連TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._給与賞与年調関連TableAdapter, Me._給与賞与年調関連TableAdapter.Connection)
                    Me._給与賞与年調関連TableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._給与賞与年調関連TableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._給与賞与年調関連TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._給与賞与年調関連TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._給与賞与年調関連TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._居宅介護支援事業者TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._居宅介護支援事業者TableAdapter, Me._居宅介護支援事業者TableAdapter.Connection)
                    Me._居宅介護支援事業者TableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._居宅介護支援事業者TableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._居宅介護支援事業者TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._居宅介護支援事業者TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._居宅介護支援事業者TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._健康保険料額表TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._健康保険料額表TableAdapter, Me._健康保険料額表TableAdapter.Connection)
                    Me._健康保険料額表TableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._健康保険料額表TableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._健康保険料額表TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._健康保険料額表TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._健康保険料額表TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._源泉徴収税額TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._源泉徴収税額TableAdapter, Me._源泉徴収税額TableAdapter.Connection)
                    Me._源泉徴収税額TableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._源泉徴収税額TableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._源泉徴収税額TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._源泉徴収税額TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._源泉徴収税額TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._源泉徴収票TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._源泉徴収票TableAdapter, Me._源泉徴収票TableAdapter.Connection)
                    Me._源泉徴収票TableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._源泉徴収票TableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._源泉徴収票TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._源泉徴収票TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._源泉徴収票TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._雇用保険料額表TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._雇用保険料額表TableAdapter, Me._雇用保険料額表TableAdapter.Connection)
                    Me._雇用保険料額表TableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._雇用保険料額表TableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._雇用保険料額表TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._雇用保険料額表TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._雇用保険料額表TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._雇用保険料率TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._雇用保険料率TableAdapter, Me._雇用保険料率TableAdapter.Connection)
                    Me._雇用保険料率TableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._雇用保険料率TableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._雇用保険料率TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._雇用保険料率TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._雇用保険料率TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._厚生年金保険料額表TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._厚生年金保険料額表TableAdapter, Me._厚生年金保険料額表TableAdapter.Connection)
                    Me._厚生年金保険料額表TableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._厚生年金保険料額表TableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._厚生年金保険料額表TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._厚生年金保険料額表TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._厚生年金保険料額表TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._資格TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._資格TableAdapter, Me._資格TableAdapter.Connection)
                    Me._資格TableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._資格TableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._資格TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._資格TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._資格TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._事業者登録TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._事業者登録TableAdapter, Me._事業者登録TableAdapter.Connection)
                    Me._事業者登録TableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._事業者登録TableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._事業者登録TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._事業者登録TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._事業者登録TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._時間帯開始TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._時間帯開始TableAdapter, Me._時間帯開始TableAdapter.Connection)
                    Me._時間帯開始TableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._時間帯開始TableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._時間帯開始TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._時間帯開始TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._時間帯開始TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._時間帯終了TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._時間帯終了TableAdapter, Me._時間帯終了TableAdapter.Connection)
                    Me._時間帯終了TableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._時間帯終了TableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._時間帯終了TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._時間帯終了TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._時間帯終了TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._実施年月TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._実施年月TableAdapter, Me._実施年月TableAdapter.Connection)
                    Me._実施年月TableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._実施年月TableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._実施年月TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._実施年月TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._実施年月TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._集計表TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._集計表TableAdapter, Me._集計表TableAdapter.Connection)
                    Me._集計表TableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._集計表TableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._集計表TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._集計表TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._集計表TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._住宅借入金特別控除TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._住宅借入金特別控除TableAdapter, Me._住宅借入金特別控除TableAdapter.Connection)
                    Me._住宅借入金特別控除TableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._住宅借入金特別控除TableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._住宅借入金特別控除TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._住宅借入金特別控除TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._住宅借入金特別控除TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._初任給基準表1TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._初任給基準表1TableAdapter, Me._初任給基準表1TableAdapter.Connection)
                    Me._初任給基準表1TableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._初任給基準表1TableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._初任給基準表1TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._初任給基準表1TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._初任給基準表1TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._初任給基準表2TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._初任給基準表2TableAdapter, Me._初任給基準表2TableAdapter.Connection)
                    Me._初任給基準表2TableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._初任給基準表2TableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._初任給基準表2TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._初任給基準表2TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._初任給基準表2TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._初任給基準表3TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._初任給基準表3TableAdapter, Me._初任給基準表3TableAdapter.Connection)
                    Me._初任給基準表3TableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._初任給基準表3TableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._初任給基準表3TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._初任給基準表3TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._初任給基準表3TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._初任給基準表4TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._初任給基準表4TableAdapter, Me._初任給基準表4TableAdapter.Connection)
                    Me._初任給基準表4TableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._初任給基準表4TableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._初任給基準表4TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._初任給基準表4TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._初任給基準表4TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._初任給基準表5TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._初任給基準表5TableAdapter, Me._初任給基準表5TableAdapter.Connection)
                    Me._初任給基準表5TableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._初任給基準表5TableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._初任給基準表5TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._初任給基準表5TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._初任給基準表5TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._初任給基準表6TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._初任給基準表6TableAdapter, Me._初任給基準表6TableAdapter.Connection)
                    Me._初任給基準表6TableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._初任給基準表6TableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._初任給基準表6TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._初任給基準表6TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._初任給基準表6TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._初任給基準表7TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._初任給基準表7TableAdapter, Me._初任給基準表7TableAdapter.Connection)
                    Me._初任給基準表7TableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._初任給基準表7TableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._初任給基準表7TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._初任給基準表7TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._初任給基準表7TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._初任給基準表8TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._初任給基準表8TableAdapter, Me._初任給基準表8TableAdapter.Connection)
                    Me._初任給基準表8TableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._初任給基準表8TableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._初任給基準表8TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._初任給基準表8TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._初任給基準表8TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._昭和年号TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._昭和年号TableAdapter, Me._昭和年号TableAdapter.Connection)
                    Me._昭和年号TableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._昭和年号TableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._昭和年号TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._昭和年号TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._昭和年号TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._賞与TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._賞与TableAdapter, Me._賞与TableAdapter.Connection)
                    Me._賞与TableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._賞与TableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._賞与TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._賞与TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._賞与TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._賞与に対する源泉徴収税額の算出率の表TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._賞与に対する源泉徴収税額の算出率の表TableAdapter, Me._賞与に対する源泉徴収税額の算出率の表TableAdapter.Connection)
                    Me._賞与に対する源泉徴収税額の算出率の表TableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._賞与に対する源泉徴収税額の算出率の表TableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._賞与に対する源泉徴収税額の算出率の表TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._賞与に対する源泉徴収税額の算出率の表TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._賞与に対する源泉徴収税額の算出率の表TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._賞与支給年月TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._賞与支給年月TableAdapter, Me._賞与支給年月TableAdapter.Connection)
                    Me._賞与支給年月TableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._賞与支給年月TableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._賞与支給年月TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._賞与支給年月TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._賞与支給年月TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._職種別職務グレード表TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._職種別職務グレード表TableAdapter, Me._職種別職務グレード表TableAdapter.Connection)
                    Me._職種別職務グレード表TableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._職種別職務グレード表TableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._職種別職務グレード表TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._職種別職務グレード表TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._職種別職務グレード表TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._大正年号TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._大正年号TableAdapter, Me._大正年号TableAdapter.Connection)
                    Me._大正年号TableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._大正年号TableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._大正年号TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._大正年号TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._大正年号TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._貼り付けエラーTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._貼り付けエラーTableAdapter, Me._貼り付けエラーTableAdapter.Connection)
                    Me._貼り付けエラーTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._貼り付けエラーTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._貼り付けエラーTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._貼り付けエラーTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._貼り付けエラーTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._都道府県別健康保険料率TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._都道府県別健康保険料率TableAdapter, Me._都道府県別健康保険料率TableAdapter.Connection)
                    Me._都道府県別健康保険料率TableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._都道府県別健康保険料率TableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._都道府県別健康保険料率TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._都道府県別健康保険料率TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._都道府県別健康保険料率TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._年末調整のための所得税額TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._年末調整のための所得税額TableAdapter, Me._年末調整のための所得税額TableAdapter.Connection)
                    Me._年末調整のための所得税額TableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._年末調整のための所得税額TableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._年末調整のための所得税額TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._年末調整のための所得税額TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._年末調整のための所得税額TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._年齢給TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._年齢給TableAdapter, Me._年齢給TableAdapter.Connection)
                    Me._年齢給TableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._年齢給TableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._年齢給TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._年齢給TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._年齢給TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._能力給TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._能力給TableAdapter, Me._能力給TableAdapter.Connection)
                    Me._能力給TableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._能力給TableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._能力給TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._能力給TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._能力給TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._配偶者特別控除額TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._配偶者特別控除額TableAdapter, Me._配偶者特別控除額TableAdapter.Connection)
                    Me._配偶者特別控除額TableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._配偶者特別控除額TableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._配偶者特別控除額TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._配偶者特別控除額TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._配偶者特別控除額TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._配偶者特別控除申告書TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._配偶者特別控除申告書TableAdapter, Me._配偶者特別控除申告書TableAdapter.Connection)
                    Me._配偶者特別控除申告書TableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._配偶者特別控除申告書TableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._配偶者特別控除申告書TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._配偶者特別控除申告書TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._配偶者特別控除申告書TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._非課税給与TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._非課税給与TableAdapter, Me._非課税給与TableAdapter.Connection)
                    Me._非課税給与TableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._非課税給与TableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._非課税給与TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._非課税給与TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._非課税給与TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._標準在級年数表TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._標準在級年数表TableAdapter, Me._標準在級年数表TableAdapter.Connection)
                    Me._標準在級年数表TableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._標準在級年数表TableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._標準在級年数表TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._標準在級年数表TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._標準在級年数表TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._扶養控除TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._扶養控除TableAdapter, Me._扶養控除TableAdapter.Connection)
                    Me._扶養控除TableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._扶養控除TableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._扶養控除TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._扶養控除TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._扶養控除TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._扶養控除サブTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._扶養控除サブTableAdapter, Me._扶養控除サブTableAdapter.Connection)
                    Me._扶養控除サブTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._扶養控除サブTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._扶養控除サブTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._扶養控除サブTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._扶養控除サブTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._編集対象TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._編集対象TableAdapter, Me._編集対象TableAdapter.Connection)
                    Me._編集対象TableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._編集対象TableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._編集対象TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._編集対象TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._編集対象TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._保険料控除申告書TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._保険料控除申告書TableAdapter, Me._保険料控除申告書TableAdapter.Connection)
                    Me._保険料控除申告書TableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._保険料控除申告書TableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._保険料控除申告書TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._保険料控除申告書TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._保険料控除申告書TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._明治年号TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._明治年号TableAdapter, Me._明治年号TableAdapter.Connection)
                    Me._明治年号TableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._明治年号TableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._明治年号TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._明治年号TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._明治年号TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._郵便番号TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._郵便番号TableAdapter, Me._郵便番号TableAdapter.Connection)
                    Me._郵便番号TableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._郵便番号TableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._郵便番号TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._郵便番号TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._郵便番号TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._利用日TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._利用日TableAdapter, Me._利用日TableAdapter.Connection)
                    Me._利用日TableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._利用日TableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._利用日TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._利用日TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._利用日TableAdapter.Adapter)
                    End If
                End If
                '---- Perform updates -----------
                If (Me.UpdateOrder = UpdateOrderOption.UpdateInsertDelete) Then
                    result = (result + Me.UpdateUpdatedRows(dataSet, allChangedRows, allAddedRows))
                    result = (result + Me.UpdateInsertedRows(dataSet, allAddedRows))
                Else
                    result = (result + Me.UpdateInsertedRows(dataSet, allAddedRows))
                    result = (result + Me.UpdateUpdatedRows(dataSet, allChangedRows, allAddedRows))
                End If
                result = (result + Me.UpdateDeletedRows(dataSet, allChangedRows))
                '---- Commit updates -----------
                workTransaction.Commit
                If (0 < allAddedRows.Count) Then
                    Dim rows((allAddedRows.Count) - 1) As Global.System.Data.DataRow
                    allAddedRows.CopyTo(rows)
                    Dim i As Integer = 0
                    Do While (i < rows.Length)
                        Dim row As Global.System.Data.DataRow = rows(i)
                        row.AcceptChanges
                        i = (i + 1)
                    Loop
                End If
                If (0 < allChangedRows.Count) Then
                    Dim rows((allChangedRows.Count) - 1) As Global.System.Data.DataRow
                    allChangedRows.CopyTo(rows)
                    Dim i As Integer = 0
                    Do While (i < rows.Length)
                        Dim row As Global.System.Data.DataRow = rows(i)
                        row.AcceptChanges
                        i = (i + 1)
                    Loop
                End If
            Catch ex As Global.System.Exception
                workTransaction.Rollback
                '---- Restore the dataset -----------
                If Me.BackupDataSetBeforeUpdate Then
                    Global.System.Diagnostics.Debug.Assert((Not (backupDataSet) Is Nothing))
                    dataSet.Clear
                    dataSet.Merge(backupDataSet)
                Else
                    If (0 < allAddedRows.Count) Then
                        Dim rows((allAddedRows.Count) - 1) As Global.System.Data.DataRow
                        allAddedRows.CopyTo(rows)
                        Dim i As Integer = 0
                        Do While (i < rows.Length)
                            Dim row As Global.System.Data.DataRow = rows(i)
                            row.AcceptChanges
                            row.SetAdded
                            i = (i + 1)
                        Loop
                    End If
                End If
                Throw ex
            Finally
                If workConnOpened Then
                    workConnection.Close
                End If
                If (Not (Me._loginTableAdapter) Is Nothing) Then
                    Me._loginTableAdapter.Connection = CType(revertConnections(Me._loginTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._loginTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._sheet2__インポート_エラーTableAdapter) Is Nothing) Then
                    Me._sheet2__インポート_エラーTableAdapter.Connection = CType(revertConnections(Me._sheet2__インポート_エラーTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._sheet2__インポート_エラーTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._switchboard_ItemsTableAdapter) Is Nothing) Then
                    Me._switchboard_ItemsTableAdapter.Connection = CType(revertConnections(Me._switchboard_ItemsTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._switchboard_ItemsTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tblHolidaysTableAdapter) Is Nothing) Then
                    Me._tblHolidaysTableAdapter.Connection = CType(revertConnections(Me._tblHolidaysTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._tblHolidaysTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tblHolidays1TableAdapter) Is Nothing) Then
                    Me._tblHolidays1TableAdapter.Connection = CType(revertConnections(Me._tblHolidays1TableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._tblHolidays1TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tblStaffTableAdapter) Is Nothing) Then
                    Me._tblStaffTableAdapter.Connection = CType(revertConnections(Me._tblStaffTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._tblStaffTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tblWorkOrderTableAdapter) Is Nothing) Then
                    Me._tblWorkOrderTableAdapter.Connection = CType(revertConnections(Me._tblWorkOrderTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._tblWorkOrderTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tblWorkOrderDetailsTableAdapter) Is Nothing) Then
                    Me._tblWorkOrderDetailsTableAdapter.Connection = CType(revertConnections(Me._tblWorkOrderDetailsTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._tblWorkOrderDetailsTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._zIPJISTableAdapter) Is Nothing) Then
                    Me._zIPJISTableAdapter.Connection = CType(revertConnections(Me._zIPJISTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._zIPJISTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._zstblDeleteOrderTableAdapter) Is Nothing) Then
                    Me._zstblDeleteOrderTableAdapter.Connection = CType(revertConnections(Me._zstblDeleteOrderTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._zstblDeleteOrderTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._zstblPreloadFormsTableAdapter) Is Nothing) Then
                    Me._zstblPreloadFormsTableAdapter.Connection = CType(revertConnections(Me._zstblPreloadFormsTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._zstblPreloadFormsTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._サービス実施者TableAdapter) Is Nothing) Then
                    Me._サービス実施者TableAdapter.Connection = CType(revertConnections(Me._サービス実施者TableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._サービス実施者TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._サービス実施者1TableAdapter) Is Nothing) Then
                    Me._サービス実施者1TableAdapter.Connection = CType(revertConnections(Me._サービス実施者1TableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._サービス実施者1TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._メールアドレスTableAdapter) Is Nothing) Then
                    Me._メールアドレスTableAdapter.Connection = CType(revertConnections(Me._メールアドレスTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._メールアドレスTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._過不足金額TableAdapter) Is Nothing) Then
                    Me._過不足金額TableAdapter.Connection = CType(revertConnections(Me._過不足金額TableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._過不足金額TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._介護区分TableAdapter) Is Nothing) Then
                    Me._介護区分TableAdapter.Connection = CType(revertConnections(Me._介護区分TableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._介護区分TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._介護支援事業者TableAdapter) Is Nothing) Then
                    Me._介護支援事業者TableAdapter.Connection = CType(revertConnections(Me._介護支援事業者TableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._介護支援事業者TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._管理者パスワードTableAdapter) Is Nothing) Then
                    Me._管理者パスワードTableAdapter.Connection = CType(revertConnections(Me._管理者パスワードTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._管理者パスワードTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._基本データTableAdapter) Is Nothing) Then
                    Me._基本データTableAdapter.Connection = CType(revertConnections(Me._基本データTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._基本データTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._基本給設定見直しTableAdapter) Is Nothing) Then
                    Me._基本給設定見直しTableAdapter.Connection = CType(revertConnections(Me._基本給設定見直しTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._基本給設定見直しTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._給与TableAdapter) Is Nothing) Then
                    Me._給与TableAdapter.Connection = CType(revertConnections(Me._給与TableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._給与TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._給与所得の源泉徴収税額日額表TableAdapter) Is Nothing) Then
                    Me._給与所得の源泉徴収税額日額表TableAdapter.Connection = CType(revertConnections(Me._給与所得の源泉徴収税額日額表TableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._給与所得の源泉徴収税額日額表TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._給与所得の源泉徴収税額表_月額表_TableAdapter) Is Nothing) Then
                    Me._給与所得の源泉徴収税額表_月額表_TableAdapter.Connection = CType(revertConnections(Me._給与所得の源泉徴収税額表_月額表_TableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._給与所得の源泉徴収税額表_月額表_TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._給与所得の源泉徴収税額表日額表TableAdapter) Is Nothing) Then
                    Me._給与所得の源泉徴収税額表日額表TableAdapter.Connection = CType(revertConnections(Me._給与所得の源泉徴収税額表日額表TableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._給与所得の源泉徴収税額表日額表TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._給与所得控除後の給与等の金額表TableAdapter) Is Nothing) Then
                    Me._給与所得控除後の給与等の金額表TableAdapter.Connection = CType(revertConnections(Me._給与所得控除後の給与等の金額表TableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._給与所得控除後の給与等の金額表TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._給与賞与シミュレーションATableAdapter) Is Nothing) Then
                    Me._給与賞与シミュレーションATableAdapter.Connection = CType(revertConnections(Me._給与賞与シミュレーションATableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._給与賞与シミュレーションATableAdapter.Transaction = Nothing
                End If
                If (Not (Me._給与賞与シミュレーションBTableAdapter) Is Nothing) Then
                    Me._給与賞与シミュレーションBTableAdapter.Connection = CType(revertConnections(Me._給与賞与シミュレーションBTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._給与賞与シミュレーションBTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._給与賞与年調関連TableAdapter) Is Nothing) Then
                    Me._給与賞与年調関連TableAdapter.Connection = CType(revertConnections(Me._給与賞与年調関連TableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._給与賞与年調関連TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._居宅介護支援事業者TableAdapter) Is Nothing) Then
                    Me._居宅介護支援事業者TableAdapter.Connection = CType(revertConnections(Me._居宅介護支援事業者TableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._居宅介護支援事業者TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._健康保険料額表TableAdapter) Is Nothing) Then
                    Me._健康保険料額表TableAdapter.Connection = CType(revertConnections(Me._健康保険料額表TableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._健康保険料額表TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._源泉徴収税額TableAdapter) Is Nothing) Then
                    Me._源泉徴収税額TableAdapter.Connection = CType(revertConnections(Me._源泉徴収税額TableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._源泉徴収税額TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._源泉徴収票TableAdapter) Is Nothing) Then
                    Me._源泉徴収票TableAdapter.Connection = CType(revertConnections(Me._源泉徴収票TableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._源泉徴収票TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._雇用保険料額表TableAdapter) Is Nothing) Then
                    Me._雇用保険料額表TableAdapter.Connection = CType(revertConnections(Me._雇用保険料額表TableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._雇用保険料額表TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._雇用保険料率TableAdapter) Is Nothing) Then
                    Me._雇用保険料率TableAdapter.Connection = CType(revertConnections(Me._雇用保険料率TableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._雇用保険料率TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._厚生年金保険料額表TableAdapter) Is Nothing) Then
                    Me._厚生年金保険料額表TableAdapter.Connection = CType(revertConnections(Me._厚生年金保険料額表TableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._厚生年金保険料額表TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._資格TableAdapter) Is Nothing) Then
                    Me._資格TableAdapter.Connection = CType(revertConnections(Me._資格TableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._資格TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._事業者登録TableAdapter) Is Nothing) Then
                    Me._事業者登録TableAdapter.Connection = CType(revertConnections(Me._事業者登録TableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._事業者登録TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._時間帯開始TableAdapter) Is Nothing) Then
                    Me._時間帯開始TableAdapter.Connection = CType(revertConnections(Me._時間帯開始TableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._時間帯開始TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._時間帯終了TableAdapter) Is Nothing) Then
                    Me._時間帯終了TableAdapter.Connection = CType(revertConnections(Me._時間帯終了TableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._時間帯終了TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._実施年月TableAdapter) Is Nothing) Then
                    Me._実施年月TableAdapter.Connection = CType(revertConnections(Me._実施年月TableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._実施年月TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._集計表TableAdapter) Is Nothing) Then
                    Me._集計表TableAdapter.Connection = CType(revertConnections(Me._集計表TableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._集計表TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._住宅借入金特別控除TableAdapter) Is Nothing) Then
                    Me._住宅借入金特別控除TableAdapter.Connection = CType(revertConnections(Me._住宅借入金特別控除TableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._住宅借入金特別控除TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._初任給基準表1TableAdapter) Is Nothing) Then
                    Me._初任給基準表1TableAdapter.Connection = CType(revertConnections(Me._初任給基準表1TableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._初任給基準表1TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._初任給基準表2TableAdapter) Is Nothing) Then
                    Me._初任給基準表2TableAdapter.Connection = CType(revertConnections(Me._初任給基準表2TableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._初任給基準表2TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._初任給基準表3TableAdapter) Is Nothing) Then
                    Me._初任給基準表3TableAdapter.Connection = CType(revertConnections(Me._初任給基準表3TableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._初任給基準表3TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._初任給基準表4TableAdapter) Is Nothing) Then
                    Me._初任給基準表4TableAdapter.Connection = CType(revertConnections(Me._初任給基準表4TableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._初任給基準表4TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._初任給基準表5TableAdapter) Is Nothing) Then
                    Me._初任給基準表5TableAdapter.Connection = CType(revertConnections(Me._初任給基準表5TableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._初任給基準表5TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._初任給基準表6TableAdapter) Is Nothing) Then
                    Me._初任給基準表6TableAdapter.Connection = CType(revertConnections(Me._初任給基準表6TableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._初任給基準表6TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._初任給基準表7TableAdapter) Is Nothing) Then
                    Me._初任給基準表7TableAdapter.Connection = CType(revertConnections(Me._初任給基準表7TableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._初任給基準表7TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._初任給基準表8TableAdapter) Is Nothing) Then
                    Me._初任給基準表8TableAdapter.Connection = CType(revertConnections(Me._初任給基準表8TableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._初任給基準表8TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._昭和年号TableAdapter) Is Nothing) Then
                    Me._昭和年号TableAdapter.Connection = CType(revertConnections(Me._昭和年号TableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._昭和年号TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._賞与TableAdapter) Is Nothing) Then
                    Me._賞与TableAdapter.Connection = CType(revertConnections(Me._賞与TableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._賞与TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._賞与に対する源泉徴収税額の算出率の表TableAdapter) Is Nothing) Then
                    Me._賞与に対する源泉徴収税額の算出率の表TableAdapter.Connection = CType(revertConnections(Me._賞与に対する源泉徴収税額の算出率の表TableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._賞与に対する源泉徴収税額の算出率の表TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._賞与支給年月TableAdapter) Is Nothing) Then
                    Me._賞与支給年月TableAdapter.Connection = CType(revertConnections(Me._賞与支給年月TableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._賞与支給年月TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._職種別職務グレード表TableAdapter) Is Nothing) Then
                    Me._職種別職務グレード表TableAdapter.Connection = CType(revertConnections(Me._職種別職務グレード表TableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._職種別職務グレード表TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._大正年号TableAdapter) Is Nothing) Then
                    Me._大正年号TableAdapter.Connection = CType(revertConnections(Me._大正年号TableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._大正年号TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._貼り付けエラーTableAdapter) Is Nothing) Then
                    Me._貼り付けエラーTableAdapter.Connection = CType(revertConnections(Me._貼り付けエラーTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._貼り付けエラーTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._都道府県別健康保険料率TableAdapter) Is Nothing) Then
                    Me._都道府県別健康保険料率TableAdapter.Connection = CType(revertConnections(Me._都道府県別健康保険料率TableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._都道府県別健康保険料率TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._年末調整のための所得税額TableAdapter) Is Nothing) Then
                    Me._年末調整のための所得税額TableAdapter.Connection = CType(revertConnections(Me._年末調整のための所得税額TableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._年末調整のための所得税額TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._年齢給TableAdapter) Is Nothing) Then
                    Me._年齢給TableAdapter.Connection = CType(revertConnections(Me._年齢給TableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._年齢給TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._能力給TableAdapter) Is Nothing) Then
                    Me._能力給TableAdapter.Connection = CType(revertConnections(Me._能力給TableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._能力給TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._配偶者特別控除額TableAdapter) Is Nothing) Then
                    Me._配偶者特別控除額TableAdapter.Connection = CType(revertConnections(Me._配偶者特別控除額TableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._配偶者特別控除額TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._配偶者特別控除申告書TableAdapter) Is Nothing) Then
                    Me._配偶者特別控除申告書TableAdapter.Connection = CType(revertConnections(Me._配偶者特別控除申告書TableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._配偶者特別控除申告書TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._非課税給与TableAdapter) Is Nothing) Then
                    Me._非課税給与TableAdapter.Connection = CType(revertConnections(Me._非課税給与TableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._非課税給与TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._標準在級年数表TableAdapter) Is Nothing) Then
                    Me._標準在級年数表TableAdapter.Connection = CType(revertConnections(Me._標準在級年数表TableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._標準在級年数表TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._扶養控除TableAdapter) Is Nothing) Then
                    Me._扶養控除TableAdapter.Connection = CType(revertConnections(Me._扶養控除TableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._扶養控除TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._扶養控除サブTableAdapter) Is Nothing) Then
                    Me._扶養控除サブTableAdapter.Connection = CType(revertConnections(Me._扶養控除サブTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._扶養控除サブTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._編集対象TableAdapter) Is Nothing) Then
                    Me._編集対象TableAdapter.Connection = CType(revertConnections(Me._編集対象TableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._編集対象TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._保険料控除申告書TableAdapter) Is Nothing) Then
                    Me._保険料控除申告書TableAdapter.Connection = CType(revertConnections(Me._保険料控除申告書TableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._保険料控除申告書TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._明治年号TableAdapter) Is Nothing) Then
                    Me._明治年号TableAdapter.Connection = CType(revertConnections(Me._明治年号TableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._明治年号TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._郵便番号TableAdapter) Is Nothing) Then
                    Me._郵便番号TableAdapter.Connection = CType(revertConnections(Me._郵便番号TableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._郵便番号TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._利用日TableAdapter) Is Nothing) Then
                    Me._利用日TableAdapter.Connection = CType(revertConnections(Me._利用日TableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._利用日TableAdapter.Transaction = Nothing
                End If
                If (0 < adaptersWithAcceptChangesDuringUpdate.Count) Then
                    Dim adapters((adaptersWithAcceptChangesDuringUpdate.Count) - 1) As Global.System.Data.Common.DataAdapter
                    adaptersWithAcceptChangesDuringUpdate.CopyTo(adapters)
                    Dim i As Integer = 0
                    Do While (i < adapters.Length)
                        Dim adapter As Global.System.Data.Common.DataAdapter = adapters(i)
                        adapter.AcceptChangesDuringUpdate = true
                        i = (i + 1)
                    Loop
                End If
            End Try
            Return result
        End Function
    End Class
End Namespace
