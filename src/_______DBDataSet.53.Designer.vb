Option Strict Off
Option Explicit On

Partial Public Class 給与計算体験版DBDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class 配偶者特別控除額DataTable
        Inherits Global.System.Data.TypedTableBase(Of 配偶者特別控除額Row)
        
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
            attribute2.FixedValue = "配偶者特別控除額DataTable"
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
    Partial Public Class 配偶者特別控除申告書DataTable
        Inherits Global.System.Data.TypedTableBase(Of 配偶者特別控除申告書Row)
        
        Private columnWoID As Global.System.Data.DataColumn
        
        Private column配偶者氏名 As Global.System.Data.DataColumn
        
        Private column給与所得収入金額 As Global.System.Data.DataColumn
        
        Private column給与所得必要経費等 As Global.System.Data.DataColumn
        
        Private column給与所得所得金額 As Global.System.Data.DataColumn
        
        Private column事業所得収入金額 As Global.System.Data.DataColumn
        
        Private column事業所得必要経費等 As Global.System.Data.DataColumn
        
        Private column事業所得所得金額 As Global.System.Data.DataColumn
        
        Private column雑所得収入金額 As Global.System.Data.DataColumn
        
        Private column雑所得必要経費等 As Global.System.Data.DataColumn
        
        Private column雑所得所得金額 As Global.System.Data.DataColumn
        
        Private column配当所得収入金額 As Global.System.Data.DataColumn
        
        Private column配当所得必要経費等 As Global.System.Data.DataColumn
        
        Private column配当所得所得金額 As Global.System.Data.DataColumn
        
        Private column不動産所得収入金額 As Global.System.Data.DataColumn
        
        Private column不動産所得必要経費等 As Global.System.Data.DataColumn
        
        Private column不動産所得所得金額 As Global.System.Data.DataColumn
        
        Private column退職所得収入金額 As Global.System.Data.DataColumn
        
        Private column退職所得必要経費等 As Global.System.Data.DataColumn
        
        Private column退職所得所得金額 As Global.System.Data.DataColumn
        
        Private column上記以外の所得収入金額 As Global.System.Data.DataColumn
        
        Private column上記以外の所得必要経費等 As Global.System.Data.DataColumn
        
        Private column上記以外の所得所得金額 As Global.System.Data.DataColumn
        
        Private column合計所得金額 As Global.System.Data.DataColumn
        
        Private column配偶者特別控除額 As Global.System.Data.DataColumn
        
        Private column控除対象者の配偶者の有無 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "配偶者特別控除申告書"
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
        Public ReadOnly Property 配偶者氏名Column() As Global.System.Data.DataColumn
            Get
                Return Me.column配偶者氏名
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 給与所得収入金額Column() As Global.System.Data.DataColumn
            Get
                Return Me.column給与所得収入金額
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 給与所得必要経費等Column() As Global.System.Data.DataColumn
            Get
                Return Me.column給与所得必要経費等
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 給与所得所得金額Column() As Global.System.Data.DataColumn
            Get
                Return Me.column給与所得所得金額
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 事業所得収入金額Column() As Global.System.Data.DataColumn
            Get
                Return Me.column事業所得収入金額
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 事業所得必要経費等Column() As Global.System.Data.DataColumn
            Get
                Return Me.column事業所得必要経費等
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 事業所得所得金額Column() As Global.System.Data.DataColumn
            Get
                Return Me.column事業所得所得金額
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 雑所得収入金額Column() As Global.System.Data.DataColumn
            Get
                Return Me.column雑所得収入金額
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 雑所得必要経費等Column() As Global.System.Data.DataColumn
            Get
                Return Me.column雑所得必要経費等
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 雑所得所得金額Column() As Global.System.Data.DataColumn
            Get
                Return Me.column雑所得所得金額
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 配当所得収入金額Column() As Global.System.Data.DataColumn
            Get
                Return Me.column配当所得収入金額
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 配当所得必要経費等Column() As Global.System.Data.DataColumn
            Get
                Return Me.column配当所得必要経費等
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 配当所得所得金額Column() As Global.System.Data.DataColumn
            Get
                Return Me.column配当所得所得金額
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 不動産所得収入金額Column() As Global.System.Data.DataColumn
            Get
                Return Me.column不動産所得収入金額
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 不動産所得必要経費等Column() As Global.System.Data.DataColumn
            Get
                Return Me.column不動産所得必要経費等
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 不動産所得所得金額Column() As Global.System.Data.DataColumn
            Get
                Return Me.column不動産所得所得金額
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 退職所得収入金額Column() As Global.System.Data.DataColumn
            Get
                Return Me.column退職所得収入金額
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 退職所得必要経費等Column() As Global.System.Data.DataColumn
            Get
                Return Me.column退職所得必要経費等
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 退職所得所得金額Column() As Global.System.Data.DataColumn
            Get
                Return Me.column退職所得所得金額
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 上記以外の所得収入金額Column() As Global.System.Data.DataColumn
            Get
                Return Me.column上記以外の所得収入金額
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 上記以外の所得必要経費等Column() As Global.System.Data.DataColumn
            Get
                Return Me.column上記以外の所得必要経費等
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 上記以外の所得所得金額Column() As Global.System.Data.DataColumn
            Get
                Return Me.column上記以外の所得所得金額
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 合計所得金額Column() As Global.System.Data.DataColumn
            Get
                Return Me.column合計所得金額
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 配偶者特別控除額Column() As Global.System.Data.DataColumn
            Get
                Return Me.column配偶者特別控除額
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 控除対象者の配偶者の有無Column() As Global.System.Data.DataColumn
            Get
                Return Me.column控除対象者の配偶者の有無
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As 配偶者特別控除申告書Row
            Get
                Return CType(Me.Rows(index),配偶者特別控除申告書Row)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event 配偶者特別控除申告書RowChanging As 配偶者特別控除申告書RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event 配偶者特別控除申告書RowChanged As 配偶者特別控除申告書RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event 配偶者特別控除申告書RowDeleting As 配偶者特別控除申告書RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event 配偶者特別控除申告書RowDeleted As 配偶者特別控除申告書RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub Add配偶者特別控除申告書Row(ByVal row As 配偶者特別控除申告書Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function Add配偶者特別控除申告書Row( _
                    ByVal WoID As Integer,  _
                    ByVal 配偶者氏名 As String,  _
                    ByVal 給与所得収入金額 As Decimal,  _
                    ByVal 給与所得必要経費等 As Decimal,  _
                    ByVal 給与所得所得金額 As Decimal,  _
                    ByVal 事業所得収入金額 As Decimal,  _
                    ByVal 事業所得必要経費等 As Decimal,  _
                    ByVal 事業所得所得金額 As Decimal,  _
                    ByVal 雑所得収入金額 As Decimal,  _
                    ByVal 雑所得必要経費等 As Decimal,  _
                    ByVal 雑所得所得金額 As Decimal,  _
                    ByVal 配当所得収入金額 As Decimal,  _
                    ByVal 配当所得必要経費等 As Decimal,  _
                    ByVal 配当所得所得金額 As Decimal,  _
                    ByVal 不動産所得収入金額 As Decimal,  _
                    ByVal 不動産所得必要経費等 As Decimal,  _
                    ByVal 不動産所得所得金額 As Decimal,  _
                    ByVal 退職所得収入金額 As Decimal,  _
                    ByVal 退職所得必要経費等 As Decimal,  _
                    ByVal 退職所得所得金額 As Decimal,  _
                    ByVal 上記以外の所得収入金額 As Decimal,  _
                    ByVal 上記以外の所得必要経費等 As Decimal,  _
                    ByVal 上記以外の所得所得金額 As Decimal,  _
                    ByVal 合計所得金額 As Decimal,  _
                    ByVal 配偶者特別控除額 As Decimal,  _
                    ByVal 控除対象者の配偶者の有無 As String) As 配偶者特別控除申告書Row
            Dim row配偶者特別控除申告書Row As 配偶者特別控除申告書Row = CType(Me.NewRow,配偶者特別控除申告書Row)
            Dim columnValuesArray() As Object = New Object() {WoID, 配偶者氏名, 給与所得収入金額, 給与所得必要経費等, 給与所得所得金額, 事業所得収入金額, 事業所得必要経費等, 事業所得所得金額, 雑所得収入金額, 雑所得必要経費等, 雑所得所得金額, 配当所得収入金額, 配当所得必要経費等, 配当所得所得金額, 不動産所得収入金額, 不動産所得必要経費等, 不動産所得所得金額, 退職所得収入金額, 退職所得必要経費等, 退職所得所得金額, 上記以外の所得収入金額, 上記以外の所得必要経費等, 上記以外の所得所得金額, 合計所得金額, 配偶者特別控除額, 控除対象者の配偶者の有無}
            row配偶者特別控除申告書Row.ItemArray = columnValuesArray
            Me.Rows.Add(row配偶者特別控除申告書Row)
            Return row配偶者特別控除申告書Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As 配偶者特別控除申告書DataTable = CType(MyBase.Clone,配偶者特別控除申告書DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New 配偶者特別控除申告書DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnWoID = MyBase.Columns("WoID")
            Me.column配偶者氏名 = MyBase.Columns("配偶者氏名")
            Me.column給与所得収入金額 = MyBase.Columns("給与所得収入金額")
            Me.column給与所得必要経費等 = MyBase.Columns("給与所得必要経費等")
            Me.column給与所得所得金額 = MyBase.Columns("給与所得所得金額")
            Me.column事業所得収入金額 = MyBase.Columns("事業所得収入金額")
            Me.column事業所得必要経費等 = MyBase.Columns("事業所得必要経費等")
            Me.column事業所得所得金額 = MyBase.Columns("事業所得所得金額")
            Me.column雑所得収入金額 = MyBase.Columns("雑所得収入金額")
            Me.column雑所得必要経費等 = MyBase.Columns("雑所得必要経費等")
            Me.column雑所得所得金額 = MyBase.Columns("雑所得所得金額")
            Me.column配当所得収入金額 = MyBase.Columns("配当所得収入金額")
            Me.column配当所得必要経費等 = MyBase.Columns("配当所得必要経費等")
            Me.column配当所得所得金額 = MyBase.Columns("配当所得所得金額")
            Me.column不動産所得収入金額 = MyBase.Columns("不動産所得収入金額")
            Me.column不動産所得必要経費等 = MyBase.Columns("不動産所得必要経費等")
            Me.column不動産所得所得金額 = MyBase.Columns("不動産所得所得金額")
            Me.column退職所得収入金額 = MyBase.Columns("退職所得収入金額")
            Me.column退職所得必要経費等 = MyBase.Columns("退職所得必要経費等")
            Me.column退職所得所得金額 = MyBase.Columns("退職所得所得金額")
            Me.column上記以外の所得収入金額 = MyBase.Columns("上記以外の所得収入金額")
            Me.column上記以外の所得必要経費等 = MyBase.Columns("上記以外の所得必要経費等")
            Me.column上記以外の所得所得金額 = MyBase.Columns("上記以外の所得所得金額")
            Me.column合計所得金額 = MyBase.Columns("合計所得金額")
            Me.column配偶者特別控除額 = MyBase.Columns("配偶者特別控除額")
            Me.column控除対象者の配偶者の有無 = MyBase.Columns("控除対象者の配偶者の有無")
        End Sub
        
    End Class
    
End Class
