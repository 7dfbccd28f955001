Option Strict Off
Option Explicit On

Partial Public Class 給与計算体験版DBDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class 非課税給与DataTable
        Inherits Global.System.Data.TypedTableBase(Of 非課税給与Row)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.column交通機関利用者 = New Global.System.Data.DataColumn("交通機関利用者", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column交通機関利用者)
            Me._column通勤距離_2km = New Global.System.Data.DataColumn("通勤距離<2km", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me._column通勤距離_2km.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column通勤距離_2km")
            Me._column通勤距離_2km.ExtendedProperties.Add("Generator_UserColumnName", "通勤距離<2km")
            MyBase.Columns.Add(Me._column通勤距離_2km)
            Me._column2km__通勤距離_10lm = New Global.System.Data.DataColumn("2km<=通勤距離<10lm", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me._column2km__通勤距離_10lm.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column2km__通勤距離_10lm")
            Me._column2km__通勤距離_10lm.ExtendedProperties.Add("Generator_UserColumnName", "2km<=通勤距離<10lm")
            MyBase.Columns.Add(Me._column2km__通勤距離_10lm)
            Me._column10km__通勤距離_15lm = New Global.System.Data.DataColumn("10km<=通勤距離<15lm", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me._column10km__通勤距離_15lm.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column10km__通勤距離_15lm")
            Me._column10km__通勤距離_15lm.ExtendedProperties.Add("Generator_UserColumnName", "10km<=通勤距離<15lm")
            MyBase.Columns.Add(Me._column10km__通勤距離_15lm)
            Me._column15km__通勤距離_25lm = New Global.System.Data.DataColumn("15km<=通勤距離<25lm", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me._column15km__通勤距離_25lm.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column15km__通勤距離_25lm")
            Me._column15km__通勤距離_25lm.ExtendedProperties.Add("Generator_UserColumnName", "15km<=通勤距離<25lm")
            MyBase.Columns.Add(Me._column15km__通勤距離_25lm)
            Me._column25km__通勤距離_35lm = New Global.System.Data.DataColumn("25km<=通勤距離<35lm", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me._column25km__通勤距離_35lm.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column25km__通勤距離_35lm")
            Me._column25km__通勤距離_35lm.ExtendedProperties.Add("Generator_UserColumnName", "25km<=通勤距離<35lm")
            MyBase.Columns.Add(Me._column25km__通勤距離_35lm)
            Me._column35km__通勤距離_45lm = New Global.System.Data.DataColumn("35km<=通勤距離<45lm", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me._column35km__通勤距離_45lm.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column35km__通勤距離_45lm")
            Me._column35km__通勤距離_45lm.ExtendedProperties.Add("Generator_UserColumnName", "35km<=通勤距離<45lm")
            MyBase.Columns.Add(Me._column35km__通勤距離_45lm)
            Me._column45km__通勤距離 = New Global.System.Data.DataColumn("45km<=通勤距離", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me._column45km__通勤距離.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column45km__通勤距離")
            Me._column45km__通勤距離.ExtendedProperties.Add("Generator_UserColumnName", "45km<=通勤距離")
            MyBase.Columns.Add(Me._column45km__通勤距離)
            Me.column食事代 = New Global.System.Data.DataColumn("食事代", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column食事代)
            Me.column宿日直手当 = New Global.System.Data.DataColumn("宿日直手当", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column宿日直手当)
            Me.column創業記念品 = New Global.System.Data.DataColumn("創業記念品", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column創業記念品)
            Me.column貸付金の利子相当額 = New Global.System.Data.DataColumn("貸付金の利子相当額", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column貸付金の利子相当額)
            Me.column貸付金利率 = New Global.System.Data.DataColumn("貸付金利率", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column貸付金利率)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function New非課税給与Row() As 非課税給与Row
            Return CType(Me.NewRow,非課税給与Row)
        End Function
        
        '''<summary>
        '''Create a new row from a DataRowBuilder.  This function is called from the DataTable LoadDataRow method.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New 非課税給与Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(非課税給与Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.非課税給与RowChangedEvent) Is Nothing) Then
                RaiseEvent 非課税給与RowChanged(Me, New 非課税給与RowChangeEvent(CType(e.Row,非課税給与Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.非課税給与RowChangingEvent) Is Nothing) Then
                RaiseEvent 非課税給与RowChanging(Me, New 非課税給与RowChangeEvent(CType(e.Row,非課税給与Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.非課税給与RowDeletedEvent) Is Nothing) Then
                RaiseEvent 非課税給与RowDeleted(Me, New 非課税給与RowChangeEvent(CType(e.Row,非課税給与Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.非課税給与RowDeletingEvent) Is Nothing) Then
                RaiseEvent 非課税給与RowDeleting(Me, New 非課税給与RowChangeEvent(CType(e.Row,非課税給与Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Remove非課税給与Row(ByVal row As 非課税給与Row)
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
            attribute2.FixedValue = "非課税給与DataTable"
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
    Partial Public Class 標準在級年数表DataTable
        Inherits Global.System.Data.TypedTableBase(Of 標準在級年数表Row)
        
        Private column等級1 As Global.System.Data.DataColumn
        
        Private column最短1 As Global.System.Data.DataColumn
        
        Private column標準1 As Global.System.Data.DataColumn
        
        Private column最長1 As Global.System.Data.DataColumn
        
        Private column等級2 As Global.System.Data.DataColumn
        
        Private column最短2 As Global.System.Data.DataColumn
        
        Private column標準2 As Global.System.Data.DataColumn
        
        Private column最長2 As Global.System.Data.DataColumn
        
        Private column等級3 As Global.System.Data.DataColumn
        
        Private column最短3 As Global.System.Data.DataColumn
        
        Private column標準3 As Global.System.Data.DataColumn
        
        Private column最長3 As Global.System.Data.DataColumn
        
        Private column等級4 As Global.System.Data.DataColumn
        
        Private column最短4 As Global.System.Data.DataColumn
        
        Private column標準4 As Global.System.Data.DataColumn
        
        Private column最長4 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "標準在級年数表"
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
        Public ReadOnly Property 等級1Column() As Global.System.Data.DataColumn
            Get
                Return Me.column等級1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 最短1Column() As Global.System.Data.DataColumn
            Get
                Return Me.column最短1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 標準1Column() As Global.System.Data.DataColumn
            Get
                Return Me.column標準1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 最長1Column() As Global.System.Data.DataColumn
            Get
                Return Me.column最長1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 等級2Column() As Global.System.Data.DataColumn
            Get
                Return Me.column等級2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 最短2Column() As Global.System.Data.DataColumn
            Get
                Return Me.column最短2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 標準2Column() As Global.System.Data.DataColumn
            Get
                Return Me.column標準2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 最長2Column() As Global.System.Data.DataColumn
            Get
                Return Me.column最長2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 等級3Column() As Global.System.Data.DataColumn
            Get
                Return Me.column等級3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 最短3Column() As Global.System.Data.DataColumn
            Get
                Return Me.column最短3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 標準3Column() As Global.System.Data.DataColumn
            Get
                Return Me.column標準3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 最長3Column() As Global.System.Data.DataColumn
            Get
                Return Me.column最長3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 等級4Column() As Global.System.Data.DataColumn
            Get
                Return Me.column等級4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 最短4Column() As Global.System.Data.DataColumn
            Get
                Return Me.column最短4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 標準4Column() As Global.System.Data.DataColumn
            Get
                Return Me.column標準4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 最長4Column() As Global.System.Data.DataColumn
            Get
                Return Me.column最長4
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As 標準在級年数表Row
            Get
                Return CType(Me.Rows(index),標準在級年数表Row)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event 標準在級年数表RowChanging As 標準在級年数表RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event 標準在級年数表RowChanged As 標準在級年数表RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event 標準在級年数表RowDeleting As 標準在級年数表RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event 標準在級年数表RowDeleted As 標準在級年数表RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub Add標準在級年数表Row(ByVal row As 標準在級年数表Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function Add標準在級年数表Row(ByVal 等級1 As Integer, ByVal 最短1 As Integer, ByVal 標準1 As Integer, ByVal 最長1 As Integer, ByVal 等級2 As Integer, ByVal 最短2 As Integer, ByVal 標準2 As Integer, ByVal 最長2 As Integer, ByVal 等級3 As Integer, ByVal 最短3 As Integer, ByVal 標準3 As Integer, ByVal 最長3 As Integer, ByVal 等級4 As Integer, ByVal 最短4 As Integer, ByVal 標準4 As Integer, ByVal 最長4 As Integer) As 標準在級年数表Row
            Dim row標準在級年数表Row As 標準在級年数表Row = CType(Me.NewRow,標準在級年数表Row)
            Dim columnValuesArray() As Object = New Object() {等級1, 最短1, 標準1, 最長1, 等級2, 最短2, 標準2, 最長2, 等級3, 最短3, 標準3, 最長3, 等級4, 最短4, 標準4, 最長4}
            row標準在級年数表Row.ItemArray = columnValuesArray
            Me.Rows.Add(row標準在級年数表Row)
            Return row標準在級年数表Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As 標準在級年数表DataTable = CType(MyBase.Clone,標準在級年数表DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New 標準在級年数表DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.column等級1 = MyBase.Columns("等級1")
            Me.column最短1 = MyBase.Columns("最短1")
            Me.column標準1 = MyBase.Columns("標準1")
            Me.column最長1 = MyBase.Columns("最長1")
            Me.column等級2 = MyBase.Columns("等級2")
            Me.column最短2 = MyBase.Columns("最短2")
            Me.column標準2 = MyBase.Columns("標準2")
            Me.column最長2 = MyBase.Columns("最長2")
            Me.column等級3 = MyBase.Columns("等級3")
            Me.column最短3 = MyBase.Columns("最短3")
            Me.column標準3 = MyBase.Columns("標準3")
            Me.column最長3 = MyBase.Columns("最長3")
            Me.column等級4 = MyBase.Columns("等級4")
            Me.column最短4 = MyBase.Columns("最短4")
            Me.column標準4 = MyBase.Columns("標準4")
            Me.column最長4 = MyBase.Columns("最長4")
        End Sub
        
    End Class
    
End Class
