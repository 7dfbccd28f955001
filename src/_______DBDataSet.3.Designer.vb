Partial Public Class 給与計算体験版DBDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Q_賞与下期() As Q_賞与下期DataTable
        Get
            Return Me.tableQ_賞与下期
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Q_賞与上期() As Q_賞与上期DataTable
        Get
            Return Me.tableQ_賞与上期
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Q_配偶者特別控除申告書() As Q_配偶者特別控除申告書DataTable
        Get
            Return Me.tableQ_配偶者特別控除申告書
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Q_保険料控除申告書() As Q_保険料控除申告書DataTable
        Get
            Return Me.tableQ_保険料控除申告書
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property qryWorkOrder() As qryWorkOrderDataTable
        Get
            Return Me.tableqryWorkOrder
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property クエリ給与() As クエリ給与DataTable
        Get
            Return Me.tableクエリ給与
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As 給与計算体験版DBDataSet = CType(MyBase.Clone,給与計算体験版DBDataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("Login")) Is Nothing) Then
                MyBase.Tables.Add(New LoginDataTable(ds.Tables("Login")))
            End If
            If (Not (ds.Tables("Sheet2$_インポート エラー")) Is Nothing) Then
                MyBase.Tables.Add(New _Sheet2__インポート_エラーDataTable(ds.Tables("Sheet2$_インポート エラー")))
            End If
            If (Not (ds.Tables("Switchboard Items")) Is Nothing) Then
                MyBase.Tables.Add(New Switchboard_ItemsDataTable(ds.Tables("Switchboard Items")))
            End If
            If (Not (ds.Tables("tblHolidays")) Is Nothing) Then
                MyBase.Tables.Add(New tblHolidaysDataTable(ds.Tables("tblHolidays")))
            End If
            If (Not (ds.Tables("tblHolidays1")) Is Nothing) Then
                MyBase.Tables.Add(New tblHolidays1DataTable(ds.Tables("tblHolidays1")))
            End If
            If (Not (ds.Tables("tblStaff")) Is Nothing) Then
                MyBase.Tables.Add(New tblStaffDataTable(ds.Tables("tblStaff")))
            End If
            If (Not (ds.Tables("tblWorkOrder")) Is Nothing) Then
                MyBase.Tables.Add(New tblWorkOrderDataTable(ds.Tables("tblWorkOrder")))
            End If
            If (Not (ds.Tables("tblWorkOrderDetails")) Is Nothing) Then
                MyBase.Tables.Add(New tblWorkOrderDetailsDataTable(ds.Tables("tblWorkOrderDetails")))
            End If
            If (Not (ds.Tables("ZIPJIS")) Is Nothing) Then
                MyBase.Tables.Add(New ZIPJISDataTable(ds.Tables("ZIPJIS")))
            End If
            If (Not (ds.Tables("zstblDeleteOrder")) Is Nothing) Then
                MyBase.Tables.Add(New zstblDeleteOrderDataTable(ds.Tables("zstblDeleteOrder")))
            End If
            If (Not (ds.Tables("zstblPreloadForms")) Is Nothing) Then
                MyBase.Tables.Add(New zstblPreloadFormsDataTable(ds.Tables("zstblPreloadForms")))
            End If
            If (Not (ds.Tables("サービス実施者")) Is Nothing) Then
                MyBase.Tables.Add(New サービス実施者DataTable(ds.Tables("サービス実施者")))
            End If
            If (Not (ds.Tables("サービス実施者1")) Is Nothing) Then
                MyBase.Tables.Add(New サービス実施者1DataTable(ds.Tables("サービス実施者1")))
            End If
            If (Not (ds.Tables("メールアドレス")) Is Nothing) Then
                MyBase.Tables.Add(New メールアドレスDataTable(ds.Tables("メールアドレス")))
            End If
            If (Not (ds.Tables("過不足金額")) Is Nothing) Then
                MyBase.Tables.Add(New 過不足金額DataTable(ds.Tables("過不足金額")))
            End If
            If (Not (ds.Tables("介護区分")) Is Nothing) Then
                MyBase.Tables.Add(New 介護区分DataTable(ds.Tables("介護区分")))
            End If
            If (Not (ds.Tables("介護支援事業者")) Is Nothing) Then
                MyBase.Tables.Add(New 介護支援事業者DataTable(ds.Tables("介護支援事業者")))
            End If
            If (Not (ds.Tables("管理者パスワード")) Is Nothing) Then
                MyBase.Tables.Add(New 管理者パスワードDataTable(ds.Tables("管理者パスワード")))
            End If
            If (Not (ds.Tables("基本データ")) Is Nothing) Then
                MyBase.Tables.Add(New 基本データDataTable(ds.Tables("基本データ")))
            End If
            If (Not (ds.Tables("基本給設定見直し")) Is Nothing) Then
                MyBase.Tables.Add(New 基本給設定見直しDataTable(ds.Tables("基本給設定見直し")))
            End If
            If (Not (ds.Tables("給与")) Is Nothing) Then
                MyBase.Tables.Add(New 給与DataTable(ds.Tables("給与")))
            End If
            If (Not (ds.Tables("給与所得の源泉徴収税額日額表")) Is Nothing) Then
                MyBase.Tables.Add(New 給与所得の源泉徴収税額日額表DataTable(ds.Tables("給与所得の源泉徴収税額日額表")))
            End If
            If (Not (ds.Tables("給与所得の源泉徴収税額表(月額表)")) Is Nothing) Then
                MyBase.Tables.Add(New _給与所得の源泉徴収税額表_月額表_DataTable(ds.Tables("給与所得の源泉徴収税額表(月額表)")))
            End If
            If (Not (ds.Tables("給与所得の源泉徴収税額表日額表")) Is Nothing) Then
                MyBase.Tables.Add(New 給与所得の源泉徴収税額表日額表DataTable(ds.Tables("給与所得の源泉徴収税額表日額表")))
            End If
            If (Not (ds.Tables("給与所得控除後の給与等の金額表")) Is Nothing) Then
                MyBase.Tables.Add(New 給与所得控除後の給与等の金額表DataTable(ds.Tables("給与所得控除後の給与等の金額表")))
            End If
            If (Not (ds.Tables("給与賞与シミュレーションA")) Is Nothing) Then
                MyBase.Tables.Add(New 給与賞与シミュレーションADataTable(ds.Tables("給与賞与シミュレーションA")))
            End If
            If (Not (ds.Tables("給与賞与シミュレーションB")) Is Nothing) Then
                MyBase.Tables.Add(New 給与賞与シミュレーションBDataTable(ds.Tables("給与賞与シミュレーションB")))
            End If
            If (Not (ds.Tables("給与賞与年調関連")) Is Nothing) Then
                MyBase.Tables.Add(New 給与賞与年調関連DataTable(ds.Tables("給与賞与年調関連")))
            End If
            If (Not (ds.Tables("居宅介護支援事業者")) Is Nothing) Then
                MyBase.Tables.Add(New 居宅介護支援事業者DataTable(ds.Tables("居宅介護支援事業者")))
            End If
            If (Not (ds.Tables("健康保険料額表")) Is Nothing) Then
                MyBase.Tables.Add(New 健康保険料額表DataTable(ds.Tables("健康保険料額表")))
            End If
            If (Not (ds.Tables("源泉徴収税額")) Is Nothing) Then
                MyBase.Tables.Add(New 源泉徴収税額DataTable(ds.Tables("源泉徴収税額")))
            End If
            If (Not (ds.Tables("源泉徴収票")) Is Nothing) Then
                MyBase.Tables.Add(New 源泉徴収票DataTable(ds.Tables("源泉徴収票")))
            End If
            If (Not (ds.Tables("雇用保険料額表")) Is Nothing) Then
                MyBase.Tables.Add(New 雇用保険料額表DataTable(ds.Tables("雇用保険料額表")))
            End If
            If (Not (ds.Tables("雇用保険料率")) Is Nothing) Then
                MyBase.Tables.Add(New 雇用保険料率DataTable(ds.Tables("雇用保険料率")))
            End If
            If (Not (ds.Tables("厚生年金保険料額表")) Is Nothing) Then
                MyBase.Tables.Add(New 厚生年金保険料額表DataTable(ds.Tables("厚生年金保険料額表")))
            End If
            If (Not (ds.Tables("資格")) Is Nothing) Then
                MyBase.Tables.Add(New 資格DataTable(ds.Tables("資格")))
            End If
            If (Not (ds.Tables("事業者登録")) Is Nothing) Then
                MyBase.Tables.Add(New 事業者登録DataTable(ds.Tables("事業者登録")))
            End If
            If (Not (ds.Tables("時間帯開始")) Is Nothing) Then
                MyBase.Tables.Add(New 時間帯開始DataTable(ds.Tables("時間帯開始")))
            End If
            If (Not (ds.Tables("時間帯終了")) Is Nothing) Then
                MyBase.Tables.Add(New 時間帯終了DataTable(ds.Tables("時間帯終了")))
            End If
            If (Not (ds.Tables("実施年月")) Is Nothing) Then
                MyBase.Tables.Add(New 実施年月DataTable(ds.Tables("実施年月")))
            End If
            If (Not (ds.Tables("集計表")) Is Nothing) Then
                MyBase.Tables.Add(New 集計表DataTable(ds.Tables("集計表")))
            End If
            If (Not (ds.Tables("住宅借入金特別控除")) Is Nothing) Then
                MyBase.Tables.Add(New 住宅借入金特別控除DataTable(ds.Tables("住宅借入金特別控除")))
            End If
            If (Not (ds.Tables("初任給基準表1")) Is Nothing) Then
                MyBase.Tables.Add(New 初任給基準表1DataTable(ds.Tables("初任給基準表1")))
            End If
            If (Not (ds.Tables("初任給基準表2")) Is Nothing) Then
                MyBase.Tables.Add(New 初任給基準表2DataTable(ds.Tables("初任給基準表2")))
            End If
            If (Not (ds.Tables("初任給基準表3")) Is Nothing) Then
                MyBase.Tables.Add(New 初任給基準表3DataTable(ds.Tables("初任給基準表3")))
            End If
            If (Not (ds.Tables("初任給基準表4")) Is Nothing) Then
                MyBase.Tables.Add(New 初任給基準表4DataTable(ds.Tables("初任給基準表4")))
            End If
            If (Not (ds.Tables("初任給基準表5")) Is Nothing) Then
                MyBase.Tables.Add(New 初任給基準表5DataTable(ds.Tables("初任給基準表5")))
            End If
            If (Not (ds.Tables("初任給基準表6")) Is Nothing) Then
                MyBase.Tables.Add(New 初任給基準表6DataTable(ds.Tables("初任給基準表6")))
            End If
            If (Not (ds.Tables("初任給基準表7")) Is Nothing) Then
                MyBase.Tables.Add(New 初任給基準表7DataTable(ds.Tables("初任給基準表7")))
            End If
            If (Not (ds.Tables("初任給基準表8")) Is Nothing) Then
                MyBase.Tables.Add(New 初任給基準表8DataTable(ds.Tables("初任給基準表8")))
            End If
            If (Not (ds.Tables("昭和年号")) Is Nothing) Then
                MyBase.Tables.Add(New 昭和年号DataTable(ds.Tables("昭和年号")))
            End If
            If (Not (ds.Tables("賞与")) Is Nothing) Then
                MyBase.Tables.Add(New 賞与DataTable(ds.Tables("賞与")))
            End If
            If (Not (ds.Tables("賞与に対する源泉徴収税額の算出率の表")) Is Nothing) Then
                MyBase.Tables.Add(New 賞与に対する源泉徴収税額の算出率の表DataTable(ds.Tables("賞与に対する源泉徴収税額の算出率の表")))
            End If
            If (Not (ds.Tables("賞与支給年月")) Is Nothing) Then
                MyBase.Tables.Add(New 賞与支給年月DataTable(ds.Tables("賞与支給年月")))
            End If
            If (Not (ds.Tables("職種別職務グレード表")) Is Nothing) Then
                MyBase.Tables.Add(New 職種別職務グレード表DataTable(ds.Tables("職種別職務グレード表")))
            End If
            If (Not (ds.Tables("大正年号")) Is Nothing) Then
                MyBase.Tables.Add(New 大正年号DataTable(ds.Tables("大正年号")))
            End If
            If (Not (ds.Tables("貼り付けエラー")) Is Nothing) Then
                MyBase.Tables.Add(New 貼り付けエラーDataTable(ds.Tables("貼り付けエラー")))
            End If
            If (Not (ds.Tables("都道府県別健康保険料率")) Is Nothing) Then
                MyBase.Tables.Add(New 都道府県別健康保険料率DataTable(ds.Tables("都道府県別健康保険料率")))
            End If
            If (Not (ds.Tables("年末調整のための所得税額")) Is Nothing) Then
                MyBase.Tables.Add(New 年末調整のための所得税額DataTable(ds.Tables("年末調整のための所得税額")))
            End If
            If (Not (ds.Tables("年齢給")) Is Nothing) Then
                MyBase.Tables.Add(New 年齢給DataTable(ds.Tables("年齢給")))
            End If
            If (Not (ds.Tables("能力給")) Is Nothing) Then
                MyBase.Tables.Add(New 能力給DataTable(ds.Tables("能力給")))
            End If
            If (Not (ds.Tables("配偶者特別控除額")) Is Nothing) Then
                MyBase.Tables.Add(New 配偶者特別控除額DataTable(ds.Tables("配偶者特別控除額")))
            End If
            If (Not (ds.Tables("配偶者特別控除申告書")) Is Nothing) Then
                MyBase.Tables.Add(New 配偶者特別控除申告書DataTable(ds.Tables("配偶者特別控除申告書")))
            End If
            If (Not (ds.Tables("非課税給与")) Is Nothing) Then
                MyBase.Tables.Add(New 非課税給与DataTable(ds.Tables("非課税給与")))
            End If
            If (Not (ds.Tables("標準在級年数表")) Is Nothing) Then
                MyBase.Tables.Add(New 標準在級年数表DataTable(ds.Tables("標準在級年数表")))
            End If
            If (Not (ds.Tables("扶養控除")) Is Nothing) Then
                MyBase.Tables.Add(New 扶養控除DataTable(ds.Tables("扶養控除")))
            End If
            If (Not (ds.Tables("扶養控除サブ")) Is Nothing) Then
                MyBase.Tables.Add(New 扶養控除サブDataTable(ds.Tables("扶養控除サブ")))
            End If
            If (Not (ds.Tables("編集対象")) Is Nothing) Then
                MyBase.Tables.Add(New 編集対象DataTable(ds.Tables("編集対象")))
            End If
            If (Not (ds.Tables("保険料控除申告書")) Is Nothing) Then
                MyBase.Tables.Add(New 保険料控除申告書DataTable(ds.Tables("保険料控除申告書")))
            End If
            If (Not (ds.Tables("明治年号")) Is Nothing) Then
                MyBase.Tables.Add(New 明治年号DataTable(ds.Tables("明治年号")))
            End If
            If (Not (ds.Tables("郵便番号")) Is Nothing) Then
                MyBase.Tables.Add(New 郵便番号DataTable(ds.Tables("郵便番号")))
            End If
            If (Not (ds.Tables("利用日")) Is Nothing) Then
                MyBase.Tables.Add(New 利用日DataTable(ds.Tables("利用日")))
            End If
            If (Not (ds.Tables("Q_サービス実施者")) Is Nothing) Then
                MyBase.Tables.Add(New Q_サービス実施者DataTable(ds.Tables("Q_サービス実施者")))
            End If
            If (Not (ds.Tables("Q_基本データ")) Is Nothing) Then
                MyBase.Tables.Add(New Q_基本データDataTable(ds.Tables("Q_基本データ")))
            End If
            If (Not (ds.Tables("Q_基本給設定見直し")) Is Nothing) Then
                MyBase.Tables.Add(New Q_基本給設定見直しDataTable(ds.Tables("Q_基本給設定見直し")))
            End If
            If (Not (ds.Tables("Q_給与1")) Is Nothing) Then
                MyBase.Tables.Add(New Q_給与1DataTable(ds.Tables("Q_給与1")))
            End If
            If (Not (ds.Tables("Q_給与11")) Is Nothing) Then
                MyBase.Tables.Add(New Q_給与11DataTable(ds.Tables("Q_給与11")))
            End If
            If (Not (ds.Tables("Q_賞与")) Is Nothing) Then
                MyBase.Tables.Add(New Q_賞与DataTable(ds.Tables("Q_賞与")))
            End If
            If (Not (ds.Tables("Q_賞与下期")) Is Nothing) Then
                MyBase.Tables.Add(New Q_賞与下期DataTable(ds.Tables("Q_賞与下期")))
            End If
            If (Not (ds.Tables("Q_賞与上期")) Is Nothing) Then
                MyBase.Tables.Add(New Q_賞与上期DataTable(ds.Tables("Q_賞与上期")))
            End If
            If (Not (ds.Tables("Q_配偶者特別控除申告書")) Is Nothing) Then
                MyBase.Tables.Add(New Q_配偶者特別控除申告書DataTable(ds.Tables("Q_配偶者特別控除申告書")))
            End If
            If (Not (ds.Tables("Q_保険料控除申告書")) Is Nothing) Then
                MyBase.Tables.Add(New Q_保険料控除申告書DataTable(ds.Tables("Q_保険料控除申告書")))
            End If
            If (Not (ds.Tables("qryWorkOrder")) Is Nothing) Then
                MyBase.Tables.Add(New qryWorkOrderDataTable(ds.Tables("qryWorkOrder")))
            End If
            If (Not (ds.Tables("クエリ給与")) Is Nothing) Then
                MyBase.Tables.Add(New クエリ給与DataTable(ds.Tables("クエリ給与")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
End Class
