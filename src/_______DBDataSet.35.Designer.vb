Option Strict Off
Option Explicit On

Partial Public Class 給与計算体験版DBDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class 資格DataTable
        Inherits Global.System.Data.TypedTableBase(Of 資格Row)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.column資格 = MyBase.Columns("資格")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.column資格 = New Global.System.Data.DataColumn("資格", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column資格)
            Me.column資格.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function New資格Row() As 資格Row
            Return CType(Me.NewRow,資格Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New 資格Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(資格Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.資格RowChangedEvent) Is Nothing) Then
                RaiseEvent 資格RowChanged(Me, New 資格RowChangeEvent(CType(e.Row,資格Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.資格RowChangingEvent) Is Nothing) Then
                RaiseEvent 資格RowChanging(Me, New 資格RowChangeEvent(CType(e.Row,資格Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.資格RowDeletedEvent) Is Nothing) Then
                RaiseEvent 資格RowDeleted(Me, New 資格RowChangeEvent(CType(e.Row,資格Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.資格RowDeletingEvent) Is Nothing) Then
                RaiseEvent 資格RowDeleting(Me, New 資格RowChangeEvent(CType(e.Row,資格Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Remove資格Row(ByVal row As 資格Row)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As 給与計算体験版DBDataSet = New 給与計算体験版DBDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "資格DataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class 事業者登録DataTable
        Inherits Global.System.Data.TypedTableBase(Of 事業者登録Row)
        
        Private column整理番号 As Global.System.Data.DataColumn
        
        Private column居宅サービス事業者 As Global.System.Data.DataColumn
        
        Private column居宅サービス事業所番号 As Global.System.Data.DataColumn
        
        Private column郵便番号 As Global.System.Data.DataColumn
        
        Private column所在地 As Global.System.Data.DataColumn
        
        Private column連絡先 As Global.System.Data.DataColumn
        
        Private column級地区分 As Global.System.Data.DataColumn
        
        Private columnサービス識別 As Global.System.Data.DataColumn
        
        Private column訪問介護割引率 As Global.System.Data.DataColumn
        
        Private column訪問入浴割引率 As Global.System.Data.DataColumn
        
        Private column通所介護割引率 As Global.System.Data.DataColumn
        
        Private column短期入所生活割引率 As Global.System.Data.DataColumn
        
        Private column痴呆対応型割引率 As Global.System.Data.DataColumn
        
        Private column特定施設割引率 As Global.System.Data.DataColumn
        
        Private column介護老人福祉施設割引率 As Global.System.Data.DataColumn
        
        Private column基準該当事業所の介護報酬 As Global.System.Data.DataColumn
        
        Private column居宅療養管理指導単価 As Global.System.Data.DataColumn
        
        Private column福祉用具貸与単価 As Global.System.Data.DataColumn
        
        Private column居宅介護支援単価 As Global.System.Data.DataColumn
        
        Private column訪問看護単価 As Global.System.Data.DataColumn
        
        Private column訪問リハビリ単価 As Global.System.Data.DataColumn
        
        Private column通所リハビリ単価 As Global.System.Data.DataColumn
        
        Private column短期入所生活介護単価 As Global.System.Data.DataColumn
        
        Private column短期入所療養単価 As Global.System.Data.DataColumn
        
        Private column介護福祉施設単価 As Global.System.Data.DataColumn
        
        Private column介護保険施設単価 As Global.System.Data.DataColumn
        
        Private column介護療養施設単価 As Global.System.Data.DataColumn
        
        Private column訪問介護単価 As Global.System.Data.DataColumn
        
        Private column訪問入浴介護単価 As Global.System.Data.DataColumn
        
        Private column通所介護単価 As Global.System.Data.DataColumn
        
        Private column痴呆対応型共同生活介護単価 As Global.System.Data.DataColumn
        
        Private column特定施設入所者生活介護単価 As Global.System.Data.DataColumn
        
        Private column表示 As Global.System.Data.DataColumn
        
        Private column訪問介護 As Global.System.Data.DataColumn
        
        Private column訪問入浴介護 As Global.System.Data.DataColumn
        
        Private column訪問看護 As Global.System.Data.DataColumn
        
        Private column通所介護 As Global.System.Data.DataColumn
        
        Private column通所リハ As Global.System.Data.DataColumn
        
        Private column福祉用具貸与 As Global.System.Data.DataColumn
        
        Private column短期入所生活 As Global.System.Data.DataColumn
        
        Private column短期入所療養介護 As Global.System.Data.DataColumn
        
        Private column短期入所療養介護老健 As Global.System.Data.DataColumn
        
        Private column特定施設 As Global.System.Data.DataColumn
        
        Private column居宅介護支援 As Global.System.Data.DataColumn
        
        Private column介護老人福祉施設 As Global.System.Data.DataColumn
        
        Private column介護老人保健施設 As Global.System.Data.DataColumn
        
        Private column介護療養型医療施設 As Global.System.Data.DataColumn
        
        Private column介護保険施設共通 As Global.System.Data.DataColumn
        
        Private column実施年月 As Global.System.Data.DataColumn
        
        Private column訪問介護特別地域加算 As Global.System.Data.DataColumn
        
        Private column訪問入浴介護特別地域加算 As Global.System.Data.DataColumn
        
        Private column訪問看護施設等の区分 As Global.System.Data.DataColumn
        
        Private column訪問看護特別地域加算 As Global.System.Data.DataColumn
        
        Private column訪問看護緊急時訪問看護加算 As Global.System.Data.DataColumn
        
        Private column訪問看護特別管理体制 As Global.System.Data.DataColumn
        
        Private column通所介護施設等の区分 As Global.System.Data.DataColumn
        
        Private column通所介護機能訓練指導体制 As Global.System.Data.DataColumn
        
        Private column通所介護食事提供体制 As Global.System.Data.DataColumn
        
        Private column通所介護入浴介助体制 As Global.System.Data.DataColumn
        
        Private column通所介護特別入浴介助体制 As Global.System.Data.DataColumn
        
        Private column通所介護送迎体制 As Global.System.Data.DataColumn
        
        Private column通所リハ施設等の区分 As Global.System.Data.DataColumn
        
        Private column通所リハ食事提供体制 As Global.System.Data.DataColumn
        
        Private column通所リハ入浴介助体制 As Global.System.Data.DataColumn
        
        Private column通所リハ特別入浴介助体制 As Global.System.Data.DataColumn
        
        Private column通所リハ送迎体制 As Global.System.Data.DataColumn
        
        Private column福祉用具貸与特別地域加算 As Global.System.Data.DataColumn
        
        Private column短期入所生活介護施設等の区分 As Global.System.Data.DataColumn
        
        Private column短期入所生活介護人員配置区分 As Global.System.Data.DataColumn
        
        Private column短期入所生活介護機能訓練指導体制 As Global.System.Data.DataColumn
        
        Private column短期入所生活介護夜間勤務条件基準 As Global.System.Data.DataColumn
        
        Private column短期入所生活介護送迎体制 As Global.System.Data.DataColumn
        
        Private column短期入所療養介護老健施設等の区分 As Global.System.Data.DataColumn
        
        Private column短期入所療養介護老健人員配置区分 As Global.System.Data.DataColumn
        
        Private column短期入所療養介護老健リハビリ加算状況体制 As Global.System.Data.DataColumn
        
        Private column短期入所療養介護老健痴呆専門棟 As Global.System.Data.DataColumn
        
        Private column短期入所療養介護老健送迎体制 As Global.System.Data.DataColumn
        
        Private column短期入所療養介護施設等の区分 As Global.System.Data.DataColumn
        
        Private column短期入所療養介護病院療養型人員配置区分 As Global.System.Data.DataColumn
        
        Private column短期入所療養介護病院療養型療養環境基準 As Global.System.Data.DataColumn
        
        Private column短期入所療養介護病院療養型医師の配置基準 As Global.System.Data.DataColumn
        
        Private column短期入所療養介護病院療養型夜間勤務条件基準 As Global.System.Data.DataColumn
        
        Private column短期入所療養介護病院療養型送迎体制 As Global.System.Data.DataColumn
        
        Private column短期入所療養介護診療所療養型人員配置区分 As Global.System.Data.DataColumn
        
        Private column短期入所療養介護診療所療養型療養環境基準 As Global.System.Data.DataColumn
        
        Private column短期入所療養介護診療所療養型送迎体制 As Global.System.Data.DataColumn
        
        Private column短期入所療養介護痴呆疾患型人員配置区分 As Global.System.Data.DataColumn
        
        Private column短期入所療養介護痴呆疾患型送迎体制 As Global.System.Data.DataColumn
        
        Private column短期入所療養介護基準適合診療所型送迎体制 As Global.System.Data.DataColumn
        
        Private column特定施設入所者生活介護施設等の区分 As Global.System.Data.DataColumn
        
        Private column特定施設入所者生活介護機能訓練指導体制 As Global.System.Data.DataColumn
        
        Private column居宅介護支援特別地域加算 As Global.System.Data.DataColumn
        
        Private column介護老人福祉施設施設等の区分 As Global.System.Data.DataColumn
        
        Private column介護老人福祉施設施人員配置区分 As Global.System.Data.DataColumn
        
        Private column介護老人福祉施設施機能訓練指導体制 As Global.System.Data.DataColumn
        
        Private column介護老人福祉施設施常勤専従医師配置 As Global.System.Data.DataColumn
        
        Private column介護老人福祉施設施精神科医師定期的療養指導 As Global.System.Data.DataColumn
        
        Private column介護老人福祉施設施夜間勤務条件基準 As Global.System.Data.DataColumn
        
        Private column介護老人保健施設人員配置区分 As Global.System.Data.DataColumn
        
        Private column介護老人保健施リハビリの加算状況 As Global.System.Data.DataColumn
        
        Private column介護老人保健施痴呆専門棟 As Global.System.Data.DataColumn
        
        Private column介護療養型医療施設施設等の区分 As Global.System.Data.DataColumn
        
        Private column介護療養型医療施設療養型人員配置区分 As Global.System.Data.DataColumn
        
        Private column介護療養型医療施設療養型療養環境基準 As Global.System.Data.DataColumn
        
        Private column介護療養型医療施設療養型医師の配置基準 As Global.System.Data.DataColumn
        
        Private column介護療養型医療施設療養型夜間勤務条件基準 As Global.System.Data.DataColumn
        
        Private column介護療養型医療施設診療所型人員配置区分 As Global.System.Data.DataColumn
        
        Private column介護療養型医療施設診療所型療養環境基準 As Global.System.Data.DataColumn
        
        Private column介護療養型医療施設痴呆疾患型型人員配置区分 As Global.System.Data.DataColumn
        
        Private column介護保健施設共通食事提供の状況 As Global.System.Data.DataColumn
        
        Private columnメールアドレス As Global.System.Data.DataColumn
        
        Private column給料支払日 As Global.System.Data.DataColumn
        
        Private column報酬支払先名 As Global.System.Data.DataColumn
        
        Private column報酬支払い先住所 As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
         Public Event 事業者登録RowChanging As 事業者登録RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
         Public Event 事業者登録RowChanged As 事業者登録RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
         Public Event 事業者登録RowDeleting As 事業者登録RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
         Public Event 事業者登録RowDeleted As 事業者登録RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "事業者登録"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 整理番号Column() As Global.System.Data.DataColumn
            Get
                Return Me.column整理番号
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 居宅サービス事業者Column() As Global.System.Data.DataColumn
            Get
                Return Me.column居宅サービス事業者
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 居宅サービス事業所番号Column() As Global.System.Data.DataColumn
            Get
                Return Me.column居宅サービス事業所番号
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 郵便番号Column() As Global.System.Data.DataColumn
            Get
                Return Me.column郵便番号
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 所在地Column() As Global.System.Data.DataColumn
            Get
                Return Me.column所在地
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 連絡先Column() As Global.System.Data.DataColumn
            Get
                Return Me.column連絡先
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 級地区分Column() As Global.System.Data.DataColumn
            Get
                Return Me.column級地区分
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property サービス識別Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnサービス識別
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 訪問介護割引率Column() As Global.System.Data.DataColumn
            Get
                Return Me.column訪問介護割引率
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 訪問入浴割引率Column() As Global.System.Data.DataColumn
            Get
                Return Me.column訪問入浴割引率
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 通所介護割引率Column() As Global.System.Data.DataColumn
            Get
                Return Me.column通所介護割引率
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 短期入所生活割引率Column() As Global.System.Data.DataColumn
            Get
                Return Me.column短期入所生活割引率
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 痴呆対応型割引率Column() As Global.System.Data.DataColumn
            Get
                Return Me.column痴呆対応型割引率
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 特定施設割引率Column() As Global.System.Data.DataColumn
            Get
                Return Me.column特定施設割引率
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 介護老人福祉施設割引率Column() As Global.System.Data.DataColumn
            Get
                Return Me.column介護老人福祉施設割引率
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 基準該当事業所の介護報酬Column() As Global.System.Data.DataColumn
            Get
                Return Me.column基準該当事業所の介護報酬
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 居宅療養管理指導単価Column() As Global.System.Data.DataColumn
            Get
                Return Me.column居宅療養管理指導単価
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 福祉用具貸与単価Column() As Global.System.Data.DataColumn
            Get
                Return Me.column福祉用具貸与単価
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 居宅介護支援単価Column() As Global.System.Data.DataColumn
            Get
                Return Me.column居宅介護支援単価
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 訪問看護単価Column() As Global.System.Data.DataColumn
            Get
                Return Me.column訪問看護単価
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 訪問リハビリ単価Column() As Global.System.Data.DataColumn
            Get
                Return Me.column訪問リハビリ単価
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 通所リハビリ単価Column() As Global.System.Data.DataColumn
            Get
                Return Me.column通所リハビリ単価
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 短期入所生活介護単価Column() As Global.System.Data.DataColumn
            Get
                Return Me.column短期入所生活介護単価
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 短期入所療養単価Column() As Global.System.Data.DataColumn
            Get
                Return Me.column短期入所療養単価
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 介護福祉施設単価Column() As Global.System.Data.DataColumn
            Get
                Return Me.column介護福祉施設単価
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 介護保険施設単価Column() As Global.System.Data.DataColumn
            Get
                Return Me.column介護保険施設単価
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 介護療養施設単価Column() As Global.System.Data.DataColumn
            Get
                Return Me.column介護療養施設単価
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 訪問介護単価Column() As Global.System.Data.DataColumn
            Get
                Return Me.column訪問介護単価
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 訪問入浴介護単価Column() As Global.System.Data.DataColumn
            Get
                Return Me.column訪問入浴介護単価
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 通所介護単価Column() As Global.System.Data.DataColumn
            Get
                Return Me.column通所介護単価
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 痴呆対応型共同生活介護単価Column() As Global.System.Data.DataColumn
            Get
                Return Me.column痴呆対応型共同生活介護単価
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 特定施設入所者生活介護単価Column() As Global.System.Data.DataColumn
            Get
                Return Me.column特定施設入所者生活介護単価
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 表示Column() As Global.System.Data.DataColumn
            Get
                Return Me.column表示
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 訪問介護Column() As Global.System.Data.DataColumn
            Get
                Return Me.column訪問介護
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 訪問入浴介護Column() As Global.System.Data.DataColumn
            Get
                Return Me.column訪問入浴介護
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 訪問看護Column() As Global.System.Data.DataColumn
            Get
                Return Me.column訪問看護
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 通所介護Column() As Global.System.Data.DataColumn
            Get
                Return Me.column通所介護
            End Get
        End Property
        
    End Class
    
End Class
