Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("給与計算体験版DBDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class 給与計算体験版DBDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableLogin As LoginDataTable
    
    Private _tableSheet2__インポート_エラー As _Sheet2__インポート_エラーDataTable
    
    Private tableSwitchboard_Items As Switchboard_ItemsDataTable
    
    Private tabletblHolidays As tblHolidaysDataTable
    
    Private tabletblHolidays1 As tblHolidays1DataTable
    
    Private tabletblStaff As tblStaffDataTable
    
    Private tabletblWorkOrder As tblWorkOrderDataTable
    
    Private tabletblWorkOrderDetails As tblWorkOrderDetailsDataTable
    
    Private tableZIPJIS As ZIPJISDataTable
    
    Private tablezstblDeleteOrder As zstblDeleteOrderDataTable
    
    Private tablezstblPreloadForms As zstblPreloadFormsDataTable
    
    Private tableサービス実施者 As サービス実施者DataTable
    
    Private tableサービス実施者1 As サービス実施者1DataTable
    
    Private tableメールアドレス As メールアドレスDataTable
    
    Private table過不足金額 As 過不足金額DataTable
    
    Private table介護区分 As 介護区分DataTable
    
    Private table介護支援事業者 As 介護支援事業者DataTable
    
    Private table管理者パスワード As 管理者パスワードDataTable
    
    Private table基本データ As 基本データDataTable
    
    Private table基本給設定見直し As 基本給設定見直しDataTable
    
    Private table給与 As 給与DataTable
    
    Private table給与所得の源泉徴収税額日額表 As 給与所得の源泉徴収税額日額表DataTable
    
    Private _table給与所得の源泉徴収税額表_月額表_ As _給与所得の源泉徴収税額表_月額表_DataTable
    
    Private table給与所得の源泉徴収税額表日額表 As 給与所得の源泉徴収税額表日額表DataTable
    
    Private table給与所得控除後の給与等の金額表 As 給与所得控除後の給与等の金額表DataTable
    
    Private table給与賞与シミュレーションA As 給与賞与シミュレーションADataTable
    
    Private table給与賞与シミュレーションB As 給与賞与シミュレーションBDataTable
    
    Private table給与賞与年調関連 As 給与賞与年調関連DataTable
    
    Private table居宅介護支援事業者 As 居宅介護支援事業者DataTable
    
    Private table健康保険料額表 As 健康保険料額表DataTable
    
    Private table源泉徴収税額 As 源泉徴収税額DataTable
    
    Private table源泉徴収票 As 源泉徴収票DataTable
    
    Private table雇用保険料額表 As 雇用保険料額表DataTable
    
    Private table雇用保険料率 As 雇用保険料率DataTable
    
    Private table厚生年金保険料額表 As 厚生年金保険料額表DataTable
    
    Private table資格 As 資格DataTable
    
    Private table事業者登録 As 事業者登録DataTable
    
    Private table時間帯開始 As 時間帯開始DataTable
    
    Private table時間帯終了 As 時間帯終了DataTable
    
    Private table実施年月 As 実施年月DataTable
    
    Private table集計表 As 集計表DataTable
    
    Private table住宅借入金特別控除 As 住宅借入金特別控除DataTable
    
    Private table初任給基準表1 As 初任給基準表1DataTable
    
    Private table初任給基準表2 As 初任給基準表2DataTable
    
    Private table初任給基準表3 As 初任給基準表3DataTable
    
    Private table初任給基準表4 As 初任給基準表4DataTable
    
    Private table初任給基準表5 As 初任給基準表5DataTable
    
    Private table初任給基準表6 As 初任給基準表6DataTable
    
    Private table初任給基準表7 As 初任給基準表7DataTable
    
    Private table初任給基準表8 As 初任給基準表8DataTable
    
    Private table昭和年号 As 昭和年号DataTable
    
    Private table賞与 As 賞与DataTable
    
    Private table賞与に対する源泉徴収税額の算出率の表 As 賞与に対する源泉徴収税額の算出率の表DataTable
    
    Private table賞与支給年月 As 賞与支給年月DataTable
    
    Private table職種別職務グレード表 As 職種別職務グレード表DataTable
    
    Private table大正年号 As 大正年号DataTable
    
    Private table貼り付けエラー As 貼り付けエラーDataTable
    
    Private table都道府県別健康保険料率 As 都道府県別健康保険料率DataTable
    
    Private table年末調整のための所得税額 As 年末調整のための所得税額DataTable
    
    Private table年齢給 As 年齢給DataTable
    
    Private table能力給 As 能力給DataTable
    
    Private table配偶者特別控除額 As 配偶者特別控除額DataTable
    
    Private table配偶者特別控除申告書 As 配偶者特別控除申告書DataTable
    
    Private table非課税給与 As 非課税給与DataTable
    
    Private table標準在級年数表 As 標準在級年数表DataTable
    
    Private table扶養控除 As 扶養控除DataTable
    
    Private table扶養控除サブ As 扶養控除サブDataTable
    
    Private table編集対象 As 編集対象DataTable
    
    Private table保険料控除申告書 As 保険料控除申告書DataTable
    
    Private table明治年号 As 明治年号DataTable
    
    Private table郵便番号 As 郵便番号DataTable
    
    Private table利用日 As 利用日DataTable
    
    Private tableQ_サービス実施者 As Q_サービス実施者DataTable
    
    Private tableQ_基本データ As Q_基本データDataTable
    
    Private tableQ_基本給設定見直し As Q_基本給設定見直しDataTable
    
    Private tableQ_給与1 As Q_給与1DataTable
    
    Private tableQ_給与11 As Q_給与11DataTable
    
    Private tableQ_賞与 As Q_賞与DataTable
    
    Private tableQ_賞与下期 As Q_賞与下期DataTable
    
    Private tableQ_賞与上期 As Q_賞与上期DataTable
    
    Private tableQ_配偶者特別控除申告書 As Q_配偶者特別控除申告書DataTable
    
    Private tableQ_保険料控除申告書 As Q_保険料控除申告書DataTable
    
    Private tableqryWorkOrder As qryWorkOrderDataTable
    
    Private tableクエリ給与 As クエリ給与DataTable
    
    Private _relation_369AEA5D_B3E7_4175_8F42_5342C7568804_ As Global.System.Data.DataRelation
    
    Private relationサービス実施者tblWorkOrderDetails As Global.System.Data.DataRelation
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
End Class
