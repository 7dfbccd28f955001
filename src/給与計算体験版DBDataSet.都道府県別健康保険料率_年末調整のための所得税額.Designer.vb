Option Strict Off
Option Explicit On

Partial Public Class 給与計算体験版DBDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class 都道府県別健康保険料率DataTable
        Inherits Global.System.Data.TypedTableBase(Of 都道府県別健康保険料率Row)
        
        ''' <summary>
        ''' Supplies the XML schema type for the prefecture rate table. The returned type allows any
        ''' XML Schema content plus one diffgram element. The DataSet schema is registered in xs at
        ''' most once.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' This instance is used only to read its namespace and its serializable schema.
            Dim ds As 給与計算体験版DBDataSet = New 給与計算体験版DBDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue stands for unbounded, so together with MinOccurs 0 any number of
            ' XML Schema elements is allowed, including none.
            any1.MaxOccurs = Decimal.MaxValue
            ' Lax processing validates only content whose declaration is known and skips the rest.
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' The diffgram element is required; MaxOccurs keeps its default of 1, so exactly one
            ' is expected.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' Fixed to the DataSet namespace, so the type describes the table only as part of this
            ' DataSet.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            ' This literal must be kept in step with the class name, because nothing ties the two
            ' together.
            attribute2.FixedValue = "都道府県別健康保険料率DataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Adds the DataSet schema to xs only if no schema already there under the same target
            ' namespace serializes to exactly the same bytes. Schemas that share the namespace but
            ' differ in content do not stop dsSchema being added.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' dsSchema is written once, outside the loop, and every candidate is compared
                    ' against that one serialization.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' s2 is reused for every candidate. Truncating it to zero stops bytes left
                        ' from an earlier, longer schema from trailing this one.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Lengths are compared first, so the byte loop below cannot read past the
                        ' end of s2. A schema of a different length goes straight to the next
                        ' candidate.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Stops at the first differing byte or when s1 runs out. ReadByte
                            ' advances both streams together, so Position reaching Length means
                            ' every byte matched.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Full match: an identical schema is already registered, so returning
                            ' here keeps xs free of a duplicate. The Finally block still closes
                            ' both streams on this early return.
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
            ' Reached when xs holds no schema for this namespace or when none matched byte for
            ' byte.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class 年末調整のための所得税額DataTable
        Inherits Global.System.Data.TypedTableBase(Of 年末調整のための所得税額Row)
        
        ''' <summary>
        ''' One field per column. InitClass sets them when the table is built, and InitVars rebinds
        ''' them by name after deserialization or cloning. The accessors below return whatever the
        ''' field holds at the time.
        ''' </summary>
        Private column課税給与所得金額1 As Global.System.Data.DataColumn
        
        Private column課税給与所得金額2 As Global.System.Data.DataColumn
        
        Private column課税給与所得金額3 As Global.System.Data.DataColumn
        
        Private column課税給与所得金額4 As Global.System.Data.DataColumn
        
        Private column課税給与所得金額5 As Global.System.Data.DataColumn
        
        Private column課税給与所得金額6 As Global.System.Data.DataColumn
        
        Private column課税給与所得金額7 As Global.System.Data.DataColumn
        
        Private column課税給与所得金額8 As Global.System.Data.DataColumn
        
        Private column課税給与所得金額9 As Global.System.Data.DataColumn
        
        Private column税率1 As Global.System.Data.DataColumn
        
        Private column税率2 As Global.System.Data.DataColumn
        
        Private column税率3 As Global.System.Data.DataColumn
        
        Private column税率4 As Global.System.Data.DataColumn
        
        Private column税率5 As Global.System.Data.DataColumn
        
        Private column控除額1 As Global.System.Data.DataColumn
        
        Private column控除額2 As Global.System.Data.DataColumn
        
        Private column控除額3 As Global.System.Data.DataColumn
        
        Private column控除額4 As Global.System.Data.DataColumn
        
        Private column実施年 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "年末調整のための所得税額"
            ' BeginInit and EndInit bracket the column setup, so the table is configured as one
            ' batch.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            ' Copies table settings only. No columns are created and InitClass does not run, so
            ' the column fields stay Nothing until InitVars runs.
            MyBase.New
            Me.TableName = table.TableName
            ' table.DataSet must not be Nothing, or this line throws NullReferenceException. Only
            ' settings that differ from the owning DataSet are copied; matching ones are left
            ' alone.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by culture name, so two CultureInfo objects for the same
            ' culture count as equal.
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
            ' The base constructor restores columns and rows from the serialized state. InitVars
            ' then binds the fields by name, because InitClass does not run on this path.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 課税給与所得金額1Column() As Global.System.Data.DataColumn
            Get
                Return Me.column課税給与所得金額1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 課税給与所得金額2Column() As Global.System.Data.DataColumn
            Get
                Return Me.column課税給与所得金額2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 課税給与所得金額3Column() As Global.System.Data.DataColumn
            Get
                Return Me.column課税給与所得金額3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 課税給与所得金額4Column() As Global.System.Data.DataColumn
            Get
                Return Me.column課税給与所得金額4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 課税給与所得金額5Column() As Global.System.Data.DataColumn
            Get
                Return Me.column課税給与所得金額5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 課税給与所得金額6Column() As Global.System.Data.DataColumn
            Get
                Return Me.column課税給与所得金額6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 課税給与所得金額7Column() As Global.System.Data.DataColumn
            Get
                Return Me.column課税給与所得金額7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 課税給与所得金額8Column() As Global.System.Data.DataColumn
            Get
                Return Me.column課税給与所得金額8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 課税給与所得金額9Column() As Global.System.Data.DataColumn
            Get
                Return Me.column課税給与所得金額9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 税率1Column() As Global.System.Data.DataColumn
            Get
                Return Me.column税率1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 税率2Column() As Global.System.Data.DataColumn
            Get
                Return Me.column税率2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 税率3Column() As Global.System.Data.DataColumn
            Get
                Return Me.column税率3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 税率4Column() As Global.System.Data.DataColumn
            Get
                Return Me.column税率4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 税率5Column() As Global.System.Data.DataColumn
            Get
                Return Me.column税率5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 控除額1Column() As Global.System.Data.DataColumn
            Get
                Return Me.column控除額1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 控除額2Column() As Global.System.Data.DataColumn
            Get
                Return Me.column控除額2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 控除額3Column() As Global.System.Data.DataColumn
            Get
                Return Me.column控除額3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 控除額4Column() As Global.System.Data.DataColumn
            Get
                Return Me.column控除額4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 実施年Column() As Global.System.Data.DataColumn
            Get
                Return Me.column実施年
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As 年末調整のための所得税額Row
            Get
                ' The cast holds because all rows come from NewRowFromBuilder. An index outside 0
                ' to Count - 1 throws IndexOutOfRangeException.
                Return CType(Me.Rows(index),年末調整のための所得税額Row)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event 年末調整のための所得税額RowChanging As 年末調整のための所得税額RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event 年末調整のための所得税額RowChanged As 年末調整のための所得税額RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event 年末調整のための所得税額RowDeleting As 年末調整のための所得税額RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event 年末調整のための所得税額RowDeleted As 年末調整のための所得税額RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub Add年末調整のための所得税額Row(ByVal row As 年末調整のための所得税額Row)
            ' The row must have been created by this table and must not already be in it, or
            ' Rows.Add throws ArgumentException.
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function Add年末調整のための所得税額Row( _
                    ByVal 課税給与所得金額1 As Integer,  _
                    ByVal 課税給与所得金額2 As Integer,  _
                    ByVal 課税給与所得金額3 As Integer,  _
                    ByVal 課税給与所得金額4 As Integer,  _
                    ByVal 課税給与所得金額5 As Integer,  _
                    ByVal 課税給与所得金額6 As Integer,  _
                    ByVal 課税給与所得金額7 As Integer,  _
                    ByVal 課税給与所得金額8 As Integer,  _
                    ByVal 課税給与所得金額9 As Integer,  _
                    ByVal 税率1 As Integer,  _
                    ByVal 税率2 As Integer,  _
                    ByVal 税率3 As Integer,  _
                    ByVal 税率4 As Integer,  _
                    ByVal 税率5 As Integer,  _
                    ByVal 控除額1 As Integer,  _
                    ByVal 控除額2 As Integer,  _
                    ByVal 控除額3 As Integer,  _
                    ByVal 控除額4 As Integer,  _
                    ByVal 実施年 As String) As 年末調整のための所得税額Row
            Dim row年末調整のための所得税額Row As 年末調整のための所得税額Row = CType(Me.NewRow,年末調整のための所得税額Row)
            ' Values go in by position and match the InitClass order, with 実施年 last.
            Dim columnValuesArray() As Object = New Object() {課税給与所得金額1, 課税給与所得金額2, 課税給与所得金額3, 課税給与所得金額4, 課税給与所得金額5, 課税給与所得金額6, 課税給与所得金額7, 課税給与所得金額8, 課税給与所得金額9, 税率1, 税率2, 税率3, 税率4, 税率5, 控除額1, 控除額2, 控除額3, 控除額4, 実施年}
            row年末調整のための所得税額Row.ItemArray = columnValuesArray
            ' Adding raises RowChanging and RowChanged with the Add action. A handler that throws
            ' during RowChanging stops the row from being added.
            Me.Rows.Add(row年末調整のための所得税額Row)
            Return row年末調整のための所得税額Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' InitVars rebinds the fields by name, so the accessors on the clone return the
            ' clone's own columns.
            Dim cln As 年末調整のための所得税額DataTable = CType(MyBase.Clone,年末調整のための所得税額DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' The base Clone and Copy create the new table through this override, so the result is
            ' of this typed class and the cast in Clone succeeds.
            Return New 年末調整のための所得税額DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            ' Columns are looked up by name, so these strings must match those in InitClass
            ' exactly. A name that is not found leaves its field Nothing, and the matching
            ' accessor then returns Nothing.
            Me.column課税給与所得金額1 = MyBase.Columns("課税給与所得金額1")
            Me.column課税給与所得金額2 = MyBase.Columns("課税給与所得金額2")
            Me.column課税給与所得金額3 = MyBase.Columns("課税給与所得金額3")
            Me.column課税給与所得金額4 = MyBase.Columns("課税給与所得金額4")
            Me.column課税給与所得金額5 = MyBase.Columns("課税給与所得金額5")
            Me.column課税給与所得金額6 = MyBase.Columns("課税給与所得金額6")
            Me.column課税給与所得金額7 = MyBase.Columns("課税給与所得金額7")
            Me.column課税給与所得金額8 = MyBase.Columns("課税給与所得金額8")
            Me.column課税給与所得金額9 = MyBase.Columns("課税給与所得金額9")
            Me.column税率1 = MyBase.Columns("税率1")
            Me.column税率2 = MyBase.Columns("税率2")
            Me.column税率3 = MyBase.Columns("税率3")
            Me.column税率4 = MyBase.Columns("税率4")
            Me.column税率5 = MyBase.Columns("税率5")
            Me.column控除額1 = MyBase.Columns("控除額1")
            Me.column控除額2 = MyBase.Columns("控除額2")
            Me.column控除額3 = MyBase.Columns("控除額3")
            Me.column控除額4 = MyBase.Columns("控除額4")
            Me.column実施年 = MyBase.Columns("実施年")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            ' Columns are added in this order, and the ItemArray built in the add-row overload
            ' depends on it by position. Reordering here without reordering that array puts values
            ' in the wrong columns.
            Me.column課税給与所得金額1 = New Global.System.Data.DataColumn("課税給与所得金額1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column課税給与所得金額1)
            Me.column課税給与所得金額2 = New Global.System.Data.DataColumn("課税給与所得金額2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column課税給与所得金額2)
            Me.column課税給与所得金額3 = New Global.System.Data.DataColumn("課税給与所得金額3", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column課税給与所得金額3)
            Me.column課税給与所得金額4 = New Global.System.Data.DataColumn("課税給与所得金額4", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column課税給与所得金額4)
            Me.column課税給与所得金額5 = New Global.System.Data.DataColumn("課税給与所得金額5", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column課税給与所得金額5)
            Me.column課税給与所得金額6 = New Global.System.Data.DataColumn("課税給与所得金額6", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column課税給与所得金額6)
            Me.column課税給与所得金額7 = New Global.System.Data.DataColumn("課税給与所得金額7", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column課税給与所得金額7)
            Me.column課税給与所得金額8 = New Global.System.Data.DataColumn("課税給与所得金額8", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column課税給与所得金額8)
            Me.column課税給与所得金額9 = New Global.System.Data.DataColumn("課税給与所得金額9", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column課税給与所得金額9)
            ' Every numeric column, rates included, is Int32, so values run up to 2,147,483,647
            ' and a fractional rate cannot be stored as such.
            Me.column税率1 = New Global.System.Data.DataColumn("税率1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column税率1)
            Me.column税率2 = New Global.System.Data.DataColumn("税率2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column税率2)
            Me.column税率3 = New Global.System.Data.DataColumn("税率3", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column税率3)
            Me.column税率4 = New Global.System.Data.DataColumn("税率4", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column税率4)
            Me.column税率5 = New Global.System.Data.DataColumn("税率5", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column税率5)
            Me.column控除額1 = New Global.System.Data.DataColumn("控除額1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column控除額1)
            Me.column控除額2 = New Global.System.Data.DataColumn("控除額2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column控除額2)
            Me.column控除額3 = New Global.System.Data.DataColumn("控除額3", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column控除額3)
            Me.column控除額4 = New Global.System.Data.DataColumn("控除額4", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column控除額4)
            Me.column実施年 = New Global.System.Data.DataColumn("実施年", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column実施年)
            ' Assigning a 実施年 string longer than 50 characters throws ArgumentException. Because
            ' the column is a string, sorting on it orders text, so "9" sorts after "10".
            Me.column実施年.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function New年末調整のための所得税額Row() As 年末調整のための所得税額Row
            ' The row is detached until it is passed to an Add method. Its columns hold DBNull
            ' until they are set, since no column has a default value.
            Return CType(Me.NewRow,年末調整のための所得税額Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' Every row this table creates is of the typed row class, which the casts in Item,
            ' NewRow and the event overrides rely on.
            Return New 年末調整のための所得税額Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(年末調整のための所得税額Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' The base handler runs first. The typed event is raised only when a handler is
            ' attached, so no event object is built otherwise.
            If (Not (Me.年末調整のための所得税額RowChangedEvent) Is Nothing) Then
                RaiseEvent 年末調整のための所得税額RowChanged(Me, New 年末調整のための所得税額RowChangeEvent(CType(e.Row,年末調整のための所得税額Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            ' RowChanging fires before the change is committed, so a handler sees the proposed
            ' values and can cancel by throwing.
            If (Not (Me.年末調整のための所得税額RowChangingEvent) Is Nothing) Then
                RaiseEvent 年末調整のための所得税額RowChanging(Me, New 年末調整のための所得税額RowChangeEvent(CType(e.Row,年末調整のための所得税額Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.年末調整のための所得税額RowDeletedEvent) Is Nothing) Then
                ' The row is already in the Deleted state here. Reading its columns without asking
                ' for the Original version throws DeletedRowInaccessibleException.
                RaiseEvent 年末調整のための所得税額RowDeleted(Me, New 年末調整のための所得税額RowChangeEvent(CType(e.Row,年末調整のための所得税額Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.年末調整のための所得税額RowDeletingEvent) Is Nothing) Then
                RaiseEvent 年末調整のための所得税額RowDeleting(Me, New 年末調整のための所得税額RowChangeEvent(CType(e.Row,年末調整のための所得税額Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Remove年末調整のための所得税額Row(ByVal row As 年末調整のための所得税額Row)
            ' Rows.Remove deletes the row and accepts the change at once. The row leaves no
            ' Deleted state behind, so a later update through a data adapter sees no deletion to
            ' send.
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
