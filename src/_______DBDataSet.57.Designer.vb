Partial Public Class 給与計算体験版DBDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class 扶養控除DataTable
        Inherits Global.System.Data.TypedTableBase(Of 扶養控除Row)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function New扶養控除Row() As 扶養控除Row
            Return CType(Me.NewRow,扶養控除Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New 扶養控除Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(扶養控除Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.扶養控除RowChangedEvent) Is Nothing) Then
                RaiseEvent 扶養控除RowChanged(Me, New 扶養控除RowChangeEvent(CType(e.Row,扶養控除Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.扶養控除RowChangingEvent) Is Nothing) Then
                RaiseEvent 扶養控除RowChanging(Me, New 扶養控除RowChangeEvent(CType(e.Row,扶養控除Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.扶養控除RowDeletedEvent) Is Nothing) Then
                RaiseEvent 扶養控除RowDeleted(Me, New 扶養控除RowChangeEvent(CType(e.Row,扶養控除Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.扶養控除RowDeletingEvent) Is Nothing) Then
                RaiseEvent 扶養控除RowDeleting(Me, New 扶養控除RowChangeEvent(CType(e.Row,扶養控除Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Remove扶養控除Row(ByVal row As 扶養控除Row)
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
            attribute2.FixedValue = "扶養控除DataTable"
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
    Partial Public Class 扶養控除サブDataTable
        Inherits Global.System.Data.TypedTableBase(Of 扶養控除サブRow)
        
        Private column氏名 As Global.System.Data.DataColumn
        
        Private column配偶者控除一般 As Global.System.Data.DataColumn
        
        Private column配偶者控除老人 As Global.System.Data.DataColumn
        
        Private column配偶者控除障害者特別一般 As Global.System.Data.DataColumn
        
        Private column配偶者控除障害者特別老人 As Global.System.Data.DataColumn
        
        Private column扶養控除一般 As Global.System.Data.DataColumn
        
        Private column扶養控除特定扶養 As Global.System.Data.DataColumn
        
        Private column扶養控除老人扶養同居以外 As Global.System.Data.DataColumn
        
        Private column扶養控除老人扶養同居 As Global.System.Data.DataColumn
        
        Private column扶養控除同居特別障害者一般 As Global.System.Data.DataColumn
        
        Private column扶養控除同居特別障害者特定扶養 As Global.System.Data.DataColumn
        
        Private column扶養控除同居特別障害者同居以外老人 As Global.System.Data.DataColumn
        
        Private column扶養控除同居特別障害者同居老親 As Global.System.Data.DataColumn
        
        Private column障害者控除一般 As Global.System.Data.DataColumn
        
        Private column障害者控除特別障害 As Global.System.Data.DataColumn
        
        Private column老年者控除 As Global.System.Data.DataColumn
        
        Private column寡婦控除一般 As Global.System.Data.DataColumn
        
        Private column寡婦控除特別寡婦 As Global.System.Data.DataColumn
        
        Private column寡夫控除 As Global.System.Data.DataColumn
        
        Private column勤労学生 As Global.System.Data.DataColumn
        
        Private column扶養控除等合計額 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "扶養控除サブ"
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
        Public ReadOnly Property 氏名Column() As Global.System.Data.DataColumn
            Get
                Return Me.column氏名
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 配偶者控除一般Column() As Global.System.Data.DataColumn
            Get
                Return Me.column配偶者控除一般
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 配偶者控除老人Column() As Global.System.Data.DataColumn
            Get
                Return Me.column配偶者控除老人
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 配偶者控除障害者特別一般Column() As Global.System.Data.DataColumn
            Get
                Return Me.column配偶者控除障害者特別一般
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 配偶者控除障害者特別老人Column() As Global.System.Data.DataColumn
            Get
                Return Me.column配偶者控除障害者特別老人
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
        Public ReadOnly Property 扶養控除特定扶養Column() As Global.System.Data.DataColumn
            Get
                Return Me.column扶養控除特定扶養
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
        Public ReadOnly Property 扶養控除同居特別障害者一般Column() As Global.System.Data.DataColumn
            Get
                Return Me.column扶養控除同居特別障害者一般
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 扶養控除同居特別障害者特定扶養Column() As Global.System.Data.DataColumn
            Get
                Return Me.column扶養控除同居特別障害者特定扶養
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 扶養控除同居特別障害者同居以外老人Column() As Global.System.Data.DataColumn
            Get
                Return Me.column扶養控除同居特別障害者同居以外老人
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 扶養控除同居特別障害者同居老親Column() As Global.System.Data.DataColumn
            Get
                Return Me.column扶養控除同居特別障害者同居老親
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
        Public ReadOnly Property 老年者控除Column() As Global.System.Data.DataColumn
            Get
                Return Me.column老年者控除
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
        Public ReadOnly Property 扶養控除等合計額Column() As Global.System.Data.DataColumn
            Get
                Return Me.column扶養控除等合計額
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
        Default Public ReadOnly Property Item(ByVal index As Integer) As 扶養控除サブRow
            Get
                Return CType(Me.Rows(index),扶養控除サブRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event 扶養控除サブRowChanging As 扶養控除サブRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event 扶養控除サブRowChanged As 扶養控除サブRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event 扶養控除サブRowDeleting As 扶養控除サブRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event 扶養控除サブRowDeleted As 扶養控除サブRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub Add扶養控除サブRow(ByVal row As 扶養控除サブRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function Add扶養控除サブRow(ByVal 氏名 As String, ByVal 配偶者控除一般 As Integer, ByVal 配偶者控除老人 As Integer, ByVal 配偶者控除障害者特別一般 As Integer, ByVal 配偶者控除障害者特別老人 As Integer, ByVal 扶養控除一般 As Integer, ByVal 扶養控除特定扶養 As Integer, ByVal 扶養控除老人扶養同居以外 As Integer, ByVal 扶養控除老人扶養同居 As Integer, ByVal 扶養控除同居特別障害者一般 As Integer, ByVal 扶養控除同居特別障害者特定扶養 As Integer, ByVal 扶養控除同居特別障害者同居以外老人 As Integer, ByVal 扶養控除同居特別障害者同居老親 As Integer, ByVal 障害者控除一般 As Integer, ByVal 障害者控除特別障害 As Integer, ByVal 老年者控除 As Integer, ByVal 寡婦控除一般 As Integer, ByVal 寡婦控除特別寡婦 As Integer, ByVal 寡夫控除 As Integer, ByVal 勤労学生 As Integer, ByVal 扶養控除等合計額 As Integer) As 扶養控除サブRow
            Dim row扶養控除サブRow As 扶養控除サブRow = CType(Me.NewRow,扶養控除サブRow)
            Dim columnValuesArray() As Object = New Object() {氏名, 配偶者控除一般, 配偶者控除老人, 配偶者控除障害者特別一般, 配偶者控除障害者特別老人, 扶養控除一般, 扶養控除特定扶養, 扶養控除老人扶養同居以外, 扶養控除老人扶養同居, 扶養控除同居特別障害者一般, 扶養控除同居特別障害者特定扶養, 扶養控除同居特別障害者同居以外老人, 扶養控除同居特別障害者同居老親, 障害者控除一般, 障害者控除特別障害, 老年者控除, 寡婦控除一般, 寡婦控除特別寡婦, 寡夫控除, 勤労学生, 扶養控除等合計額}
            row扶養控除サブRow.ItemArray = columnValuesArray
            Me.Rows.Add(row扶養控除サブRow)
            Return row扶養控除サブRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As 扶養控除サブDataTable = CType(MyBase.Clone,扶養控除サブDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New 扶養控除サブDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.column氏名 = MyBase.Columns("氏名")
            Me.column配偶者控除一般 = MyBase.Columns("配偶者控除一般")
            Me.column配偶者控除老人 = MyBase.Columns("配偶者控除老人")
            Me.column配偶者控除障害者特別一般 = MyBase.Columns("配偶者控除障害者特別一般")
            Me.column配偶者控除障害者特別老人 = MyBase.Columns("配偶者控除障害者特別老人")
            Me.column扶養控除一般 = MyBase.Columns("扶養控除一般")
            Me.column扶養控除特定扶養 = MyBase.Columns("扶養控除特定扶養")
            Me.column扶養控除老人扶養同居以外 = MyBase.Columns("扶養控除老人扶養同居以外")
            Me.column扶養控除老人扶養同居 = MyBase.Columns("扶養控除老人扶養同居")
            Me.column扶養控除同居特別障害者一般 = MyBase.Columns("扶養控除同居特別障害者一般")
            Me.column扶養控除同居特別障害者特定扶養 = MyBase.Columns("扶養控除同居特別障害者特定扶養")
            Me.column扶養控除同居特別障害者同居以外老人 = MyBase.Columns("扶養控除同居特別障害者同居以外老人")
            Me.column扶養控除同居特別障害者同居老親 = MyBase.Columns("扶養控除同居特別障害者同居老親")
            Me.column障害者控除一般 = MyBase.Columns("障害者控除一般")
            Me.column障害者控除特別障害 = MyBase.Columns("障害者控除特別障害")
            Me.column老年者控除 = MyBase.Columns("老年者控除")
            Me.column寡婦控除一般 = MyBase.Columns("寡婦控除一般")
            Me.column寡婦控除特別寡婦 = MyBase.Columns("寡婦控除特別寡婦")
            Me.column寡夫控除 = MyBase.Columns("寡夫控除")
            Me.column勤労学生 = MyBase.Columns("勤労学生")
            Me.column扶養控除等合計額 = MyBase.Columns("扶養控除等合計額")
        End Sub
        
    End Class
    
End Class
