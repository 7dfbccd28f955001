Option Strict Off
Option Explicit On

Partial Public Class 給与計算体験版DBDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class 給与賞与シミュレーションADataTable
        Inherits Global.System.Data.TypedTableBase(Of 給与賞与シミュレーションARow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnWoID = MyBase.Columns("WoID")
            Me.column年齢 = MyBase.Columns("年齢")
            Me.column年齢給 = MyBase.Columns("年齢給")
            Me.column号俸 = MyBase.Columns("号俸")
            Me.column等級 = MyBase.Columns("等級")
            Me.column能力給 = MyBase.Columns("能力給")
            Me.column基本給 = MyBase.Columns("基本給")
            Me.column基本給比例賞与額 = MyBase.Columns("基本給比例賞与額")
            Me.column勤務態度査定 = MyBase.Columns("勤務態度査定")
            Me.column自己啓発査定 = MyBase.Columns("自己啓発査定")
            Me.column顧客対応査定 = MyBase.Columns("顧客対応査定")
            Me.column報連相査定 = MyBase.Columns("報連相査定")
            Me.column事務処理査定 = MyBase.Columns("事務処理査定")
            Me.column査定ポイント計 = MyBase.Columns("査定ポイント計")
            Me.column実績給比例賞与額 = MyBase.Columns("実績給比例賞与額")
            Me.column賞与総額 = MyBase.Columns("賞与総額")
            Me.column勤務態度 = MyBase.Columns("勤務態度")
            Me.column自己啓発 = MyBase.Columns("自己啓発")
            Me.column顧客対応 = MyBase.Columns("顧客対応")
            Me.column報連相 = MyBase.Columns("報連相")
            Me.column事務処理 = MyBase.Columns("事務処理")
            Me.column実績ポイント計 = MyBase.Columns("実績ポイント計")
            Me.column賞与予算額 = MyBase.Columns("賞与予算額")
            Me.column賞与の基本給比例率 = MyBase.Columns("賞与の基本給比例率")
            Me.column支給年月 = MyBase.Columns("支給年月")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnWoID = New Global.System.Data.DataColumn("WoID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWoID)
            Me.column年齢 = New Global.System.Data.DataColumn("年齢", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column年齢)
            Me.column年齢給 = New Global.System.Data.DataColumn("年齢給", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column年齢給)
            Me.column号俸 = New Global.System.Data.DataColumn("号俸", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column号俸)
            Me.column等級 = New Global.System.Data.DataColumn("等級", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column等級)
            Me.column能力給 = New Global.System.Data.DataColumn("能力給", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column能力給)
            Me.column基本給 = New Global.System.Data.DataColumn("基本給", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column基本給)
            Me.column基本給比例賞与額 = New Global.System.Data.DataColumn("基本給比例賞与額", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column基本給比例賞与額)
            Me.column勤務態度査定 = New Global.System.Data.DataColumn("勤務態度査定", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column勤務態度査定)
            Me.column自己啓発査定 = New Global.System.Data.DataColumn("自己啓発査定", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column自己啓発査定)
            Me.column顧客対応査定 = New Global.System.Data.DataColumn("顧客対応査定", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column顧客対応査定)
            Me.column報連相査定 = New Global.System.Data.DataColumn("報連相査定", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column報連相査定)
            Me.column事務処理査定 = New Global.System.Data.DataColumn("事務処理査定", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column事務処理査定)
            Me.column査定ポイント計 = New Global.System.Data.DataColumn("査定ポイント計", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column査定ポイント計)
            Me.column実績給比例賞与額 = New Global.System.Data.DataColumn("実績給比例賞与額", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column実績給比例賞与額)
            Me.column賞与総額 = New Global.System.Data.DataColumn("賞与総額", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column賞与総額)
            Me.column勤務態度 = New Global.System.Data.DataColumn("勤務態度", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column勤務態度)
            Me.column自己啓発 = New Global.System.Data.DataColumn("自己啓発", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column自己啓発)
            Me.column顧客対応 = New Global.System.Data.DataColumn("顧客対応", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column顧客対応)
            Me.column報連相 = New Global.System.Data.DataColumn("報連相", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column報連相)
            Me.column事務処理 = New Global.System.Data.DataColumn("事務処理", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column事務処理)
            Me.column実績ポイント計 = New Global.System.Data.DataColumn("実績ポイント計", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column実績ポイント計)
            Me.column賞与予算額 = New Global.System.Data.DataColumn("賞与予算額", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column賞与予算額)
            Me.column賞与の基本給比例率 = New Global.System.Data.DataColumn("賞与の基本給比例率", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column賞与の基本給比例率)
            Me.column支給年月 = New Global.System.Data.DataColumn("支給年月", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column支給年月)
            Me.column支給年月.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function New給与賞与シミュレーションARow() As 給与賞与シミュレーションARow
            Return CType(Me.NewRow,給与賞与シミュレーションARow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New 給与賞与シミュレーションARow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(給与賞与シミュレーションARow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.給与賞与シミュレーションARowChangedEvent) Is Nothing) Then
                RaiseEvent 給与賞与シミュレーションARowChanged(Me, New 給与賞与シミュレーションARowChangeEvent(CType(e.Row,給与賞与シミュレーションARow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.給与賞与シミュレーションARowChangingEvent) Is Nothing) Then
                RaiseEvent 給与賞与シミュレーションARowChanging(Me, New 給与賞与シミュレーションARowChangeEvent(CType(e.Row,給与賞与シミュレーションARow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.給与賞与シミュレーションARowDeletedEvent) Is Nothing) Then
                RaiseEvent 給与賞与シミュレーションARowDeleted(Me, New 給与賞与シミュレーションARowChangeEvent(CType(e.Row,給与賞与シミュレーションARow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.給与賞与シミュレーションARowDeletingEvent) Is Nothing) Then
                RaiseEvent 給与賞与シミュレーションARowDeleting(Me, New 給与賞与シミュレーションARowChangeEvent(CType(e.Row,給与賞与シミュレーションARow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Remove給与賞与シミュレーションARow(ByVal row As 給与賞与シミュレーションARow)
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
            attribute2.FixedValue = "給与賞与シミュレーションADataTable"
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
    Partial Public Class 給与賞与シミュレーションBDataTable
        Inherits Global.System.Data.TypedTableBase(Of 給与賞与シミュレーションBRow)
        
        Private columnWoID As Global.System.Data.DataColumn
        
        Private column年齢 As Global.System.Data.DataColumn
        
        Private column年齢給 As Global.System.Data.DataColumn
        
        Private column号俸 As Global.System.Data.DataColumn
        
        Private column等級 As Global.System.Data.DataColumn
        
        Private column能力給 As Global.System.Data.DataColumn
        
        Private column基本給 As Global.System.Data.DataColumn
        
        Private column基本給比例賞与額 As Global.System.Data.DataColumn
        
        Private column勤務態度査定 As Global.System.Data.DataColumn
        
        Private column自己啓発査定 As Global.System.Data.DataColumn
        
        Private column顧客対応査定 As Global.System.Data.DataColumn
        
        Private column報連相査定 As Global.System.Data.DataColumn
        
        Private column事務処理査定 As Global.System.Data.DataColumn
        
        Private column査定ポイント計 As Global.System.Data.DataColumn
        
        Private column実績給比例賞与額 As Global.System.Data.DataColumn
        
        Private column賞与総額 As Global.System.Data.DataColumn
        
        Private column勤務態度 As Global.System.Data.DataColumn
        
        Private column自己啓発 As Global.System.Data.DataColumn
        
        Private column顧客対応 As Global.System.Data.DataColumn
        
        Private column報連相 As Global.System.Data.DataColumn
        
        Private column事務処理 As Global.System.Data.DataColumn
        
        Private column実績ポイント計 As Global.System.Data.DataColumn
        
        Private column賞与予算額 As Global.System.Data.DataColumn
        
        Private column賞与の基本給比例月 As Global.System.Data.DataColumn
        
        Private column支給年月 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "給与賞与シミュレーションB"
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
        Public ReadOnly Property WoIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWoID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 年齢Column() As Global.System.Data.DataColumn
            Get
                Return Me.column年齢
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 年齢給Column() As Global.System.Data.DataColumn
            Get
                Return Me.column年齢給
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 号俸Column() As Global.System.Data.DataColumn
            Get
                Return Me.column号俸
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 等級Column() As Global.System.Data.DataColumn
            Get
                Return Me.column等級
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 能力給Column() As Global.System.Data.DataColumn
            Get
                Return Me.column能力給
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 基本給Column() As Global.System.Data.DataColumn
            Get
                Return Me.column基本給
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 基本給比例賞与額Column() As Global.System.Data.DataColumn
            Get
                Return Me.column基本給比例賞与額
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 勤務態度査定Column() As Global.System.Data.DataColumn
            Get
                Return Me.column勤務態度査定
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 自己啓発査定Column() As Global.System.Data.DataColumn
            Get
                Return Me.column自己啓発査定
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 顧客対応査定Column() As Global.System.Data.DataColumn
            Get
                Return Me.column顧客対応査定
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 報連相査定Column() As Global.System.Data.DataColumn
            Get
                Return Me.column報連相査定
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 事務処理査定Column() As Global.System.Data.DataColumn
            Get
                Return Me.column事務処理査定
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 査定ポイント計Column() As Global.System.Data.DataColumn
            Get
                Return Me.column査定ポイント計
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 実績給比例賞与額Column() As Global.System.Data.DataColumn
            Get
                Return Me.column実績給比例賞与額
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 賞与総額Column() As Global.System.Data.DataColumn
            Get
                Return Me.column賞与総額
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 勤務態度Column() As Global.System.Data.DataColumn
            Get
                Return Me.column勤務態度
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 自己啓発Column() As Global.System.Data.DataColumn
            Get
                Return Me.column自己啓発
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 顧客対応Column() As Global.System.Data.DataColumn
            Get
                Return Me.column顧客対応
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 報連相Column() As Global.System.Data.DataColumn
            Get
                Return Me.column報連相
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 事務処理Column() As Global.System.Data.DataColumn
            Get
                Return Me.column事務処理
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 実績ポイント計Column() As Global.System.Data.DataColumn
            Get
                Return Me.column実績ポイント計
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 賞与予算額Column() As Global.System.Data.DataColumn
            Get
                Return Me.column賞与予算額
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 賞与の基本給比例月Column() As Global.System.Data.DataColumn
            Get
                Return Me.column賞与の基本給比例月
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 支給年月Column() As Global.System.Data.DataColumn
            Get
                Return Me.column支給年月
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As 給与賞与シミュレーションBRow
            Get
                Return CType(Me.Rows(index),給与賞与シミュレーションBRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event 給与賞与シミュレーションBRowChanging As 給与賞与シミュレーションBRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event 給与賞与シミュレーションBRowChanged As 給与賞与シミュレーションBRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event 給与賞与シミュレーションBRowDeleting As 給与賞与シミュレーションBRowChangeEventHandler
        
    End Class
    
End Class
