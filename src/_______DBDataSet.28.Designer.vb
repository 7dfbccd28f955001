Partial Public Class 給与計算体験版DBDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class 健康保険料額表DataTable
        Inherits Global.System.Data.TypedTableBase(Of 健康保険料額表Row)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 報酬月額下限Column() As Global.System.Data.DataColumn
            Get
                Return Me.column報酬月額下限
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 報酬月額上限Column() As Global.System.Data.DataColumn
            Get
                Return Me.column報酬月額上限
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 標準報酬月額Column() As Global.System.Data.DataColumn
            Get
                Return Me.column標準報酬月額
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 日額Column() As Global.System.Data.DataColumn
            Get
                Return Me.column日額
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 介護保険第2号被保険者非該当Column() As Global.System.Data.DataColumn
            Get
                Return Me.column介護保険第2号被保険者非該当
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 介護保険第2号被保険者該当Column() As Global.System.Data.DataColumn
            Get
                Return Me.column介護保険第2号被保険者該当
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 介護保険第2号被保険者非該当被保険者負担分Column() As Global.System.Data.DataColumn
            Get
                Return Me.column介護保険第2号被保険者非該当被保険者負担分
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property 介護保険第2号被保険者該当被保険者負担分Column() As Global.System.Data.DataColumn
            Get
                Return Me.column介護保険第2号被保険者該当被保険者負担分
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As 健康保険料額表Row
            Get
                Return CType(Me.Rows(index),健康保険料額表Row)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event 健康保険料額表RowChanging As 健康保険料額表RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event 健康保険料額表RowChanged As 健康保険料額表RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event 健康保険料額表RowDeleting As 健康保険料額表RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event 健康保険料額表RowDeleted As 健康保険料額表RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub Add健康保険料額表Row(ByVal row As 健康保険料額表Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function Add健康保険料額表Row(ByVal 等級 As Double, ByVal 報酬月額下限 As Integer, ByVal 報酬月額上限 As Integer, ByVal 標準報酬月額 As Integer, ByVal 日額 As Integer, ByVal 介護保険第2号被保険者非該当 As Double, ByVal 介護保険第2号被保険者該当 As Double, ByVal 介護保険第2号被保険者非該当被保険者負担分 As Double, ByVal 介護保険第2号被保険者該当被保険者負担分 As Double, ByVal 適用年度 As String) As 健康保険料額表Row
            Dim row健康保険料額表Row As 健康保険料額表Row = CType(Me.NewRow,健康保険料額表Row)
            Dim columnValuesArray() As Object = New Object() {等級, 報酬月額下限, 報酬月額上限, 標準報酬月額, 日額, 介護保険第2号被保険者非該当, 介護保険第2号被保険者該当, 介護保険第2号被保険者非該当被保険者負担分, 介護保険第2号被保険者該当被保険者負担分, 適用年度}
            row健康保険料額表Row.ItemArray = columnValuesArray
            Me.Rows.Add(row健康保険料額表Row)
            Return row健康保険料額表Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As 健康保険料額表DataTable = CType(MyBase.Clone,健康保険料額表DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New 健康保険料額表DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.column等級 = MyBase.Columns("等級")
            Me.column報酬月額下限 = MyBase.Columns("報酬月額下限")
            Me.column報酬月額上限 = MyBase.Columns("報酬月額上限")
            Me.column標準報酬月額 = MyBase.Columns("標準報酬月額")
            Me.column日額 = MyBase.Columns("日額")
            Me.column介護保険第2号被保険者非該当 = MyBase.Columns("介護保険第2号被保険者非該当")
            Me.column介護保険第2号被保険者該当 = MyBase.Columns("介護保険第2号被保険者該当")
            Me.column介護保険第2号被保険者非該当被保険者負担分 = MyBase.Columns("介護保険第2号被保険者非該当被保険者負担分")
            Me.column介護保険第2号被保険者該当被保険者負担分 = MyBase.Columns("介護保険第2号被保険者該当被保険者負担分")
            Me.column適用年度 = MyBase.Columns("適用年度")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.column等級 = New Global.System.Data.DataColumn("等級", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column等級)
            Me.column報酬月額下限 = New Global.System.Data.DataColumn("報酬月額下限", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column報酬月額下限)
            Me.column報酬月額上限 = New Global.System.Data.DataColumn("報酬月額上限", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column報酬月額上限)
            Me.column標準報酬月額 = New Global.System.Data.DataColumn("標準報酬月額", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column標準報酬月額)
            Me.column日額 = New Global.System.Data.DataColumn("日額", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column日額)
            Me.column介護保険第2号被保険者非該当 = New Global.System.Data.DataColumn("介護保険第2号被保険者非該当", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column介護保険第2号被保険者非該当)
            Me.column介護保険第2号被保険者該当 = New Global.System.Data.DataColumn("介護保険第2号被保険者該当", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column介護保険第2号被保険者該当)
            Me.column介護保険第2号被保険者非該当被保険者負担分 = New Global.System.Data.DataColumn("介護保険第2号被保険者非該当被保険者負担分", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column介護保険第2号被保険者非該当被保険者負担分)
            Me.column介護保険第2号被保険者該当被保険者負担分 = New Global.System.Data.DataColumn("介護保険第2号被保険者該当被保険者負担分", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column介護保険第2号被保険者該当被保険者負担分)
            Me.column適用年度 = New Global.System.Data.DataColumn("適用年度", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column適用年度)
            Me.column適用年度.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function New健康保険料額表Row() As 健康保険料額表Row
            Return CType(Me.NewRow,健康保険料額表Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New 健康保険料額表Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(健康保険料額表Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent 健康保険料額表RowChanged(Me, New 健康保険料額表RowChangeEvent(CType(e.Row,健康保険料額表Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent 健康保険料額表RowChanging(Me, New 健康保険料額表RowChangeEvent(CType(e.Row,健康保険料額表Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent 健康保険料額表RowDeleted(Me, New 健康保険料額表RowChangeEvent(CType(e.Row,健康保険料額表Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent 健康保険料額表RowDeleting(Me, New 健康保険料額表RowChangeEvent(CType(e.Row,健康保険料額表Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Remove健康保険料額表Row(ByVal row As 健康保険料額表Row)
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
            attribute2.FixedValue = "健康保険料額表DataTable"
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
    Partial Public Class 源泉徴収税額DataTable
        Inherits Global.System.Data.TypedTableBase(Of 源泉徴収税額Row)
        
        Private columnA以上1 As Global.System.Data.DataColumn
        
        Private columnA以上2 As Global.System.Data.DataColumn
        
        Private columnA以上3 As Global.System.Data.DataColumn
        
        Private columnA以上4 As Global.System.Data.DataColumn
        
        Private columnA以上5 As Global.System.Data.DataColumn
        
        Private columnA以下1 As Global.System.Data.DataColumn
        
        Private columnA以下2 As Global.System.Data.DataColumn
        
        Private columnA以下3 As Global.System.Data.DataColumn
        
        Private columnA以下4 As Global.System.Data.DataColumn
        
        Private columnA以下5 As Global.System.Data.DataColumn
        
        Private _column給与所得控除の額_1 As Global.System.Data.DataColumn
        
        Private _column給与所得控除の額_2 As Global.System.Data.DataColumn
        
        Private _column給与所得控除の額_3 As Global.System.Data.DataColumn
        
        Private _column給与所得控除の額_4 As Global.System.Data.DataColumn
        
        Private _column給与所得控除の額_5 As Global.System.Data.DataColumn
        
        Private column給与所得控除の額1 As Global.System.Data.DataColumn
        
        Private column給与所得控除の額2 As Global.System.Data.DataColumn
        
        Private column給与所得控除の額3 As Global.System.Data.DataColumn
        
        Private column給与所得控除の額4 As Global.System.Data.DataColumn
        
        Private column給与所得控除の額5 As Global.System.Data.DataColumn
        
        Private column別表第二1 As Global.System.Data.DataColumn
        
        Private column別表第二2 As Global.System.Data.DataColumn
        
        Private column別表第二3 As Global.System.Data.DataColumn
        
        Private columnB以上1 As Global.System.Data.DataColumn
        
        Private columnB以上2 As Global.System.Data.DataColumn
        
        Private columnB以上3 As Global.System.Data.DataColumn
        
        Private columnB以上4 As Global.System.Data.DataColumn
        
        Private columnB以上5 As Global.System.Data.DataColumn
        
        Private columnB以上6 As Global.System.Data.DataColumn
        
        Private columnB以下1 As Global.System.Data.DataColumn
        
        Private columnB以下2 As Global.System.Data.DataColumn
        
        Private columnB以下3 As Global.System.Data.DataColumn
        
        Private columnB以下4 As Global.System.Data.DataColumn
        
        Private columnB以下5 As Global.System.Data.DataColumn
        
        Private _column税額の算式_1 As Global.System.Data.DataColumn
        
        Private _column税額の算式_2 As Global.System.Data.DataColumn
        
        Private _column税額の算式_3 As Global.System.Data.DataColumn
        
        Private _column税額の算式_4 As Global.System.Data.DataColumn
        
        Private _column税額の算式_5 As Global.System.Data.DataColumn
        
        Private _column税額の算式_6 As Global.System.Data.DataColumn
        
        Private column税額の算式1 As Global.System.Data.DataColumn
        
        Private column税額の算式2 As Global.System.Data.DataColumn
        
        Private column税額の算式3 As Global.System.Data.DataColumn
        
        Private column税額の算式4 As Global.System.Data.DataColumn
        
        Private column税額の算式5 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "源泉徴収税額"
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
        Public ReadOnly Property A以上1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnA以上1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A以上2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnA以上2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A以上3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnA以上3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A以上4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnA以上4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A以上5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnA以上5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A以下1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnA以下1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A以下2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnA以下2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A以下3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnA以下3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A以下4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnA以下4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property A以下5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnA以下5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _給与所得控除の額_1Column() As Global.System.Data.DataColumn
            Get
                Return Me._column給与所得控除の額_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _給与所得控除の額_2Column() As Global.System.Data.DataColumn
            Get
                Return Me._column給与所得控除の額_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _給与所得控除の額_3Column() As Global.System.Data.DataColumn
            Get
                Return Me._column給与所得控除の額_3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _給与所得控除の額_4Column() As Global.System.Data.DataColumn
            Get
                Return Me._column給与所得控除の額_4
            End Get
        End Property
        
    End Class
    
End Class
