Partial Public Class 給与計算体験版DBDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class 配偶者特別控除申告書DataTable
        Inherits Global.System.Data.TypedTableBase(Of 配偶者特別控除申告書Row)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnWoID = New Global.System.Data.DataColumn("WoID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWoID)
            Me.column配偶者氏名 = New Global.System.Data.DataColumn("配偶者氏名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column配偶者氏名)
            Me.column給与所得収入金額 = New Global.System.Data.DataColumn("給与所得収入金額", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column給与所得収入金額)
            Me.column給与所得必要経費等 = New Global.System.Data.DataColumn("給与所得必要経費等", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column給与所得必要経費等)
            Me.column給与所得所得金額 = New Global.System.Data.DataColumn("給与所得所得金額", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column給与所得所得金額)
            Me.column事業所得収入金額 = New Global.System.Data.DataColumn("事業所得収入金額", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column事業所得収入金額)
            Me.column事業所得必要経費等 = New Global.System.Data.DataColumn("事業所得必要経費等", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column事業所得必要経費等)
            Me.column事業所得所得金額 = New Global.System.Data.DataColumn("事業所得所得金額", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column事業所得所得金額)
            Me.column雑所得収入金額 = New Global.System.Data.DataColumn("雑所得収入金額", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column雑所得収入金額)
            Me.column雑所得必要経費等 = New Global.System.Data.DataColumn("雑所得必要経費等", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column雑所得必要経費等)
            Me.column雑所得所得金額 = New Global.System.Data.DataColumn("雑所得所得金額", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column雑所得所得金額)
            Me.column配当所得収入金額 = New Global.System.Data.DataColumn("配当所得収入金額", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column配当所得収入金額)
            Me.column配当所得必要経費等 = New Global.System.Data.DataColumn("配当所得必要経費等", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column配当所得必要経費等)
            Me.column配当所得所得金額 = New Global.System.Data.DataColumn("配当所得所得金額", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column配当所得所得金額)
            Me.column不動産所得収入金額 = New Global.System.Data.DataColumn("不動産所得収入金額", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column不動産所得収入金額)
            Me.column不動産所得必要経費等 = New Global.System.Data.DataColumn("不動産所得必要経費等", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column不動産所得必要経費等)
            Me.column不動産所得所得金額 = New Global.System.Data.DataColumn("不動産所得所得金額", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column不動産所得所得金額)
            Me.column退職所得収入金額 = New Global.System.Data.DataColumn("退職所得収入金額", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column退職所得収入金額)
            Me.column退職所得必要経費等 = New Global.System.Data.DataColumn("退職所得必要経費等", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column退職所得必要経費等)
            Me.column退職所得所得金額 = New Global.System.Data.DataColumn("退職所得所得金額", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column退職所得所得金額)
            Me.column上記以外の所得収入金額 = New Global.System.Data.DataColumn("上記以外の所得収入金額", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column上記以外の所得収入金額)
            Me.column上記以外の所得必要経費等 = New Global.System.Data.DataColumn("上記以外の所得必要経費等", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column上記以外の所得必要経費等)
            Me.column上記以外の所得所得金額 = New Global.System.Data.DataColumn("上記以外の所得所得金額", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column上記以外の所得所得金額)
            Me.column合計所得金額 = New Global.System.Data.DataColumn("合計所得金額", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column合計所得金額)
            Me.column配偶者特別控除額 = New Global.System.Data.DataColumn("配偶者特別控除額", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column配偶者特別控除額)
            Me.column控除対象者の配偶者の有無 = New Global.System.Data.DataColumn("控除対象者の配偶者の有無", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column控除対象者の配偶者の有無)
            Me.column配偶者氏名.MaxLength = 50
            Me.column控除対象者の配偶者の有無.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function New配偶者特別控除申告書Row() As 配偶者特別控除申告書Row
            Return CType(Me.NewRow,配偶者特別控除申告書Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New 配偶者特別控除申告書Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(配偶者特別控除申告書Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.配偶者特別控除申告書RowChangedEvent) Is Nothing) Then
                RaiseEvent 配偶者特別控除申告書RowChanged(Me, New 配偶者特別控除申告書RowChangeEvent(CType(e.Row,配偶者特別控除申告書Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.配偶者特別控除申告書RowChangingEvent) Is Nothing) Then
                RaiseEvent 配偶者特別控除申告書RowChanging(Me, New 配偶者特別控除申告書RowChangeEvent(CType(e.Row,配偶者特別控除申告書Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.配偶者特別控除申告書RowDeletedEvent) Is Nothing) Then
                RaiseEvent 配偶者特別控除申告書RowDeleted(Me, New 配偶者特別控除申告書RowChangeEvent(CType(e.Row,配偶者特別控除申告書Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.配偶者特別控除申告書RowDeletingEvent) Is Nothing) Then
                RaiseEvent 配偶者特別控除申告書RowDeleting(Me, New 配偶者特別控除申告書RowChangeEvent(CType(e.Row,配偶者特別控除申告書Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Remove配偶者特別控除申告書Row(ByVal row As 配偶者特別控除申告書Row)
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
            attribute2.FixedValue = "配偶者特別控除申告書DataTable"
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
    Partial Public Class 非課税給与DataTable
        Inherits Global.System.Data.TypedTableBase(Of 非課税給与Row)
        
        Private column交通機関利用者 As Global.System.Data.DataColumn
        
        Private _column通勤距離_2km As Global.System.Data.DataColumn
        
        Private _column2km__通勤距離_10lm As Global.System.Data.DataColumn
        
        Private _column10km__通勤距離_15lm As Global.System.Data.DataColumn
        
        Private _column15km__通勤距離_25lm As Global.System.Data.DataColumn
        
        Private _column25km__通勤距離_35lm As Global.System.Data.DataColumn
        
        Private _column35km__通勤距離_45lm As Global.System.Data.DataColumn
        
        Private _column45km__通勤距離 As Global.System.Data.DataColumn
        
        Private column食事代 As Global.System.Data.DataColumn
        
        Private column宿日直手当 As Global.System.Data.DataColumn
        
        Private column創業記念品 As Global.System.Data.DataColumn
        
        Private column貸付金の利子相当額 As Global.System.Data.DataColumn
        
        Private column貸付金利率 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "非課税給与"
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
        Public ReadOnly Property 交通機関利用者Column() As Global.System.Data.DataColumn
            Get
                Return Me.column交通機関利用者
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _通勤距離_2kmColumn() As Global.System.Data.DataColumn
            Get
                Return Me._column通勤距離_2km
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _2km__通勤距離_10lmColumn() As Global.System.Data.DataColumn
            Get
                Return Me._column2km__通勤距離_10lm
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _10km__通勤距離_15lmColumn() As Global.System.Data.DataColumn
            Get
                Return Me._column10km__通勤距離_15lm
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _15km__通勤距離_25lmColumn() As Global.System.Data.DataColumn
            Get
                Return Me._column15km__通勤距離_25lm
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _25km__通勤距離_35lmColumn() As Global.System.Data.DataColumn
            Get
                Return Me._column25km__通勤距離_35lm
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _35km__通勤距離_45lmColumn() As Global.System.Data.DataColumn
            Get
                Return Me._column35km__通勤距離_45lm
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _45km__通勤距離Column() As Global.System.Data.DataColumn
            Get
                Return Me._column45km__通勤距離
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 食事代Column() As Global.System.Data.DataColumn
            Get
                Return Me.column食事代
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 宿日直手当Column() As Global.System.Data.DataColumn
            Get
                Return Me.column宿日直手当
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 創業記念品Column() As Global.System.Data.DataColumn
            Get
                Return Me.column創業記念品
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 貸付金の利子相当額Column() As Global.System.Data.DataColumn
            Get
                Return Me.column貸付金の利子相当額
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 貸付金利率Column() As Global.System.Data.DataColumn
            Get
                Return Me.column貸付金利率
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As 非課税給与Row
            Get
                Return CType(Me.Rows(index),非課税給与Row)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event 非課税給与RowChanging As 非課税給与RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event 非課税給与RowChanged As 非課税給与RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event 非課税給与RowDeleting As 非課税給与RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event 非課税給与RowDeleted As 非課税給与RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub Add非課税給与Row(ByVal row As 非課税給与Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function Add非課税給与Row( _
                    ByVal 交通機関利用者 As Integer,  _
                    ByVal _通勤距離_2km As Integer,  _
                    ByVal _2km__通勤距離_10lm As Integer,  _
                    ByVal _10km__通勤距離_15lm As Integer,  _
                    ByVal _15km__通勤距離_25lm As Integer,  _
                    ByVal _25km__通勤距離_35lm As Integer,  _
                    ByVal _35km__通勤距離_45lm As Integer,  _
                    ByVal _45km__通勤距離 As Integer,  _
                    ByVal 食事代 As Integer,  _
                    ByVal 宿日直手当 As Integer,  _
                    ByVal 創業記念品 As Integer,  _
                    ByVal 貸付金の利子相当額 As Integer,  _
                    ByVal 貸付金利率 As Integer) As 非課税給与Row
            Dim row非課税給与Row As 非課税給与Row = CType(Me.NewRow,非課税給与Row)
            Dim columnValuesArray() As Object = New Object() {交通機関利用者, _通勤距離_2km, _2km__通勤距離_10lm, _10km__通勤距離_15lm, _15km__通勤距離_25lm, _25km__通勤距離_35lm, _35km__通勤距離_45lm, _45km__通勤距離, 食事代, 宿日直手当, 創業記念品, 貸付金の利子相当額, 貸付金利率}
            row非課税給与Row.ItemArray = columnValuesArray
            Me.Rows.Add(row非課税給与Row)
            Return row非課税給与Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As 非課税給与DataTable = CType(MyBase.Clone,非課税給与DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New 非課税給与DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.column交通機関利用者 = MyBase.Columns("交通機関利用者")
            Me._column通勤距離_2km = MyBase.Columns("通勤距離<2km")
            Me._column2km__通勤距離_10lm = MyBase.Columns("2km<=通勤距離<10lm")
            Me._column10km__通勤距離_15lm = MyBase.Columns("10km<=通勤距離<15lm")
            Me._column15km__通勤距離_25lm = MyBase.Columns("15km<=通勤距離<25lm")
            Me._column25km__通勤距離_35lm = MyBase.Columns("25km<=通勤距離<35lm")
            Me._column35km__通勤距離_45lm = MyBase.Columns("35km<=通勤距離<45lm")
            Me._column45km__通勤距離 = MyBase.Columns("45km<=通勤距離")
            Me.column食事代 = MyBase.Columns("食事代")
            Me.column宿日直手当 = MyBase.Columns("宿日直手当")
            Me.column創業記念品 = MyBase.Columns("創業記念品")
            Me.column貸付金の利子相当額 = MyBase.Columns("貸付金の利子相当額")
            Me.column貸付金利率 = MyBase.Columns("貸付金利率")
        End Sub
        
    End Class
    
End Class
