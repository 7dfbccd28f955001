Option Strict Off
Option Explicit On

Partial Public Class 給与計算体験版DBDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class 標準在級年数表DataTable
        Inherits Global.System.Data.TypedTableBase(Of 標準在級年数表Row)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.column等級1 = New Global.System.Data.DataColumn("等級1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column等級1)
            Me.column最短1 = New Global.System.Data.DataColumn("最短1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column最短1)
            Me.column標準1 = New Global.System.Data.DataColumn("標準1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column標準1)
            Me.column最長1 = New Global.System.Data.DataColumn("最長1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column最長1)
            Me.column等級2 = New Global.System.Data.DataColumn("等級2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column等級2)
            Me.column最短2 = New Global.System.Data.DataColumn("最短2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column最短2)
            Me.column標準2 = New Global.System.Data.DataColumn("標準2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column標準2)
            Me.column最長2 = New Global.System.Data.DataColumn("最長2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column最長2)
            Me.column等級3 = New Global.System.Data.DataColumn("等級3", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column等級3)
            Me.column最短3 = New Global.System.Data.DataColumn("最短3", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column最短3)
            Me.column標準3 = New Global.System.Data.DataColumn("標準3", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column標準3)
            Me.column最長3 = New Global.System.Data.DataColumn("最長3", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column最長3)
            Me.column等級4 = New Global.System.Data.DataColumn("等級4", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column等級4)
            Me.column最短4 = New Global.System.Data.DataColumn("最短4", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column最短4)
            Me.column標準4 = New Global.System.Data.DataColumn("標準4", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column標準4)
            Me.column最長4 = New Global.System.Data.DataColumn("最長4", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column最長4)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function New標準在級年数表Row() As 標準在級年数表Row
            Return CType(Me.NewRow,標準在級年数表Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New 標準在級年数表Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(標準在級年数表Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent 標準在級年数表RowChanged(Me, New 標準在級年数表RowChangeEvent(CType(e.Row,標準在級年数表Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent 標準在級年数表RowChanging(Me, New 標準在級年数表RowChangeEvent(CType(e.Row,標準在級年数表Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent 標準在級年数表RowDeleted(Me, New 標準在級年数表RowChangeEvent(CType(e.Row,標準在級年数表Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent 標準在級年数表RowDeleting(Me, New 標準在級年数表RowChangeEvent(CType(e.Row,標準在級年数表Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Remove標準在級年数表Row(ByVal row As 標準在級年数表Row)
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
            attribute2.FixedValue = "標準在級年数表DataTable"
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
    Partial Public Class 扶養控除DataTable
        Inherits Global.System.Data.TypedTableBase(Of 扶養控除Row)
        
        Private column基礎控除 As Global.System.Data.DataColumn
        
        Private column配偶者控除一般0 As Global.System.Data.DataColumn
        
        Private column配偶者控除一般1 As Global.System.Data.DataColumn
        
        Private column扶養控除一般 As Global.System.Data.DataColumn
        
        Private column扶養控除特定扶養親族 As Global.System.Data.DataColumn
        
        Private column扶養控除老人扶養同居以外 As Global.System.Data.DataColumn
        
        Private column扶養控除老人扶養同居 As Global.System.Data.DataColumn
        
        Private column障害者控除一般 As Global.System.Data.DataColumn
        
        Private column障害者控除特別障害 As Global.System.Data.DataColumn
        
        Private column障害者控除同居特別障害者 As Global.System.Data.DataColumn
        
        Private column寡婦控除一般 As Global.System.Data.DataColumn
        
        Private column寡婦控除特別寡婦 As Global.System.Data.DataColumn
        
        Private column寡夫控除 As Global.System.Data.DataColumn
        
        Private column勤労学生 As Global.System.Data.DataColumn
        
        Private column適用年度 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "扶養控除"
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
        Public ReadOnly Property 基礎控除Column() As Global.System.Data.DataColumn
            Get
                Return Me.column基礎控除
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 配偶者控除一般0Column() As Global.System.Data.DataColumn
            Get
                Return Me.column配偶者控除一般0
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 配偶者控除一般1Column() As Global.System.Data.DataColumn
            Get
                Return Me.column配偶者控除一般1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 扶養控除一般Column() As Global.System.Data.DataColumn
            Get
                Return Me.column扶養控除一般
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 扶養控除特定扶養親族Column() As Global.System.Data.DataColumn
            Get
                Return Me.column扶養控除特定扶養親族
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 扶養控除老人扶養同居以外Column() As Global.System.Data.DataColumn
            Get
                Return Me.column扶養控除老人扶養同居以外
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 扶養控除老人扶養同居Column() As Global.System.Data.DataColumn
            Get
                Return Me.column扶養控除老人扶養同居
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 障害者控除一般Column() As Global.System.Data.DataColumn
            Get
                Return Me.column障害者控除一般
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 障害者控除特別障害Column() As Global.System.Data.DataColumn
            Get
                Return Me.column障害者控除特別障害
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 障害者控除同居特別障害者Column() As Global.System.Data.DataColumn
            Get
                Return Me.column障害者控除同居特別障害者
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 寡婦控除一般Column() As Global.System.Data.DataColumn
            Get
                Return Me.column寡婦控除一般
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 寡婦控除特別寡婦Column() As Global.System.Data.DataColumn
            Get
                Return Me.column寡婦控除特別寡婦
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 寡夫控除Column() As Global.System.Data.DataColumn
            Get
                Return Me.column寡夫控除
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 勤労学生Column() As Global.System.Data.DataColumn
            Get
                Return Me.column勤労学生
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 適用年度Column() As Global.System.Data.DataColumn
            Get
                Return Me.column適用年度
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As 扶養控除Row
            Get
                Return CType(Me.Rows(index),扶養控除Row)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event 扶養控除RowChanging As 扶養控除RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event 扶養控除RowChanged As 扶養控除RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event 扶養控除RowDeleting As 扶養控除RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event 扶養控除RowDeleted As 扶養控除RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub Add扶養控除Row(ByVal row As 扶養控除Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function Add扶養控除Row(ByVal 基礎控除 As Integer, ByVal 配偶者控除一般0 As Integer, ByVal 配偶者控除一般1 As Integer, ByVal 扶養控除一般 As Integer, ByVal 扶養控除特定扶養親族 As Integer, ByVal 扶養控除老人扶養同居以外 As Integer, ByVal 扶養控除老人扶養同居 As Integer, ByVal 障害者控除一般 As Integer, ByVal 障害者控除特別障害 As Integer, ByVal 障害者控除同居特別障害者 As Integer, ByVal 寡婦控除一般 As Integer, ByVal 寡婦控除特別寡婦 As Integer, ByVal 寡夫控除 As Integer, ByVal 勤労学生 As Integer, ByVal 適用年度 As String) As 扶養控除Row
            Dim r1 As 扶養控除Row = CType(Me.NewRow,扶養控除Row)
            Dim columnValuesArray() As Object = New Object() {基礎控除, 配偶者控除一般0, 配偶者控除一般1, 扶養控除一般, 扶養控除特定扶養親族, 扶養控除老人扶養同居以外, 扶養控除老人扶養同居, 障害者控除一般, 障害者控除特別障害, 障害者控除同居特別障害者, 寡婦控除一般, 寡婦控除特別寡婦, 寡夫控除, 勤労学生, 適用年度}
            r1.ItemArray = columnValuesArray
            Me.Rows.Add(r1)
            Return r1
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As 扶養控除DataTable = CType(MyBase.Clone,扶養控除DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New 扶養控除DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.column基礎控除 = MyBase.Columns("基礎控除")
            Me.column配偶者控除一般0 = MyBase.Columns("配偶者控除一般0")
            Me.column配偶者控除一般1 = MyBase.Columns("配偶者控除一般1")
            Me.column扶養控除一般 = MyBase.Columns("扶養控除一般")
            Me.column扶養控除特定扶養親族 = MyBase.Columns("扶養控除特定扶養親族")
            Me.column扶養控除老人扶養同居以外 = MyBase.Columns("扶養控除老人扶養同居以外")
            Me.column扶養控除老人扶養同居 = MyBase.Columns("扶養控除老人扶養同居")
            Me.column障害者控除一般 = MyBase.Columns("障害者控除一般")
            Me.column障害者控除特別障害 = MyBase.Columns("障害者控除特別障害")
            Me.column障害者控除同居特別障害者 = MyBase.Columns("障害者控除同居特別障害者")
            Me.column寡婦控除一般 = MyBase.Columns("寡婦控除一般")
            Me.column寡婦控除特別寡婦 = MyBase.Columns("寡婦控除特別寡婦")
            Me.column寡夫控除 = MyBase.Columns("寡夫控除")
            Me.column勤労学生 = MyBase.Columns("勤労学生")
            Me.column適用年度 = MyBase.Columns("適用年度")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.column基礎控除 = New Global.System.Data.DataColumn("基礎控除", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column基礎控除)
            Me.column配偶者控除一般0 = New Global.System.Data.DataColumn("配偶者控除一般0", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column配偶者控除一般0)
            Me.column配偶者控除一般1 = New Global.System.Data.DataColumn("配偶者控除一般1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column配偶者控除一般1)
            Me.column扶養控除一般 = New Global.System.Data.DataColumn("扶養控除一般", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column扶養控除一般)
            Me.column扶養控除特定扶養親族 = New Global.System.Data.DataColumn("扶養控除特定扶養親族", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column扶養控除特定扶養親族)
            Me.column扶養控除老人扶養同居以外 = New Global.System.Data.DataColumn("扶養控除老人扶養同居以外", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column扶養控除老人扶養同居以外)
            Me.column扶養控除老人扶養同居 = New Global.System.Data.DataColumn("扶養控除老人扶養同居", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column扶養控除老人扶養同居)
            Me.column障害者控除一般 = New Global.System.Data.DataColumn("障害者控除一般", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column障害者控除一般)
            Me.column障害者控除特別障害 = New Global.System.Data.DataColumn("障害者控除特別障害", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column障害者控除特別障害)
            Me.column障害者控除同居特別障害者 = New Global.System.Data.DataColumn("障害者控除同居特別障害者", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column障害者控除同居特別障害者)
            Me.column寡婦控除一般 = New Global.System.Data.DataColumn("寡婦控除一般", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column寡婦控除一般)
            Me.column寡婦控除特別寡婦 = New Global.System.Data.DataColumn("寡婦控除特別寡婦", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column寡婦控除特別寡婦)
            Me.column寡夫控除 = New Global.System.Data.DataColumn("寡夫控除", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column寡夫控除)
            Me.column勤労学生 = New Global.System.Data.DataColumn("勤労学生", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column勤労学生)
            Me.column適用年度 = New Global.System.Data.DataColumn("適用年度", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column適用年度)
            Me.column適用年度.MaxLength = 255
        End Sub
        
    End Class
    
End Class
