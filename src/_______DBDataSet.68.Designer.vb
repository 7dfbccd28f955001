Option Strict Off
Option Explicit On

Partial Public Class 給与計算体験版DBDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Q_配偶者特別控除申告書DataTable
        Inherits Global.System.Data.TypedTableBase(Of Q_配偶者特別控除申告書Row)
        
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As Q_配偶者特別控除申告書Row
            Get
                Return CType(Me.Rows(index),Q_配偶者特別控除申告書Row)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddQ_配偶者特別控除申告書Row(ByVal row As Q_配偶者特別控除申告書Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddQ_配偶者特別控除申告書Row( _
                    ByVal 氏名 As String,  _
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
                    ByVal 控除対象者の配偶者の有無 As String) As Q_配偶者特別控除申告書Row
            Dim rowQ_配偶者特別控除申告書Row As Q_配偶者特別控除申告書Row = CType(Me.NewRow,Q_配偶者特別控除申告書Row)
            Dim columnValuesArray() As Object = New Object() {氏名, WoID, 配偶者氏名, 給与所得収入金額, 給与所得必要経費等, 給与所得所得金額, 事業所得収入金額, 事業所得必要経費等, 事業所得所得金額, 雑所得収入金額, 雑所得必要経費等, 雑所得所得金額, 配当所得収入金額, 配当所得必要経費等, 配当所得所得金額, 不動産所得収入金額, 不動産所得必要経費等, 不動産所得所得金額, 退職所得収入金額, 退職所得必要経費等, 退職所得所得金額, 上記以外の所得収入金額, 上記以外の所得必要経費等, 上記以外の所得所得金額, 合計所得金額, 配偶者特別控除額, 控除対象者の配偶者の有無}
            rowQ_配偶者特別控除申告書Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowQ_配偶者特別控除申告書Row)
            Return rowQ_配偶者特別控除申告書Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Q_配偶者特別控除申告書DataTable = CType(MyBase.Clone,Q_配偶者特別控除申告書DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Q_配偶者特別控除申告書DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.column氏名 = MyBase.Columns("氏名")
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.column氏名 = New Global.System.Data.DataColumn("氏名", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.column氏名)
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
            Me.column氏名.MaxLength = 50
            Me.column配偶者氏名.MaxLength = 50
            Me.column控除対象者の配偶者の有無.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewQ_配偶者特別控除申告書Row() As Q_配偶者特別控除申告書Row
            Return CType(Me.NewRow,Q_配偶者特別控除申告書Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Q_配偶者特別控除申告書Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Q_配偶者特別控除申告書Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent Q_配偶者特別控除申告書RowChanged(Me, New Q_配偶者特別控除申告書RowChangeEvent(CType(e.Row,Q_配偶者特別控除申告書Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent Q_配偶者特別控除申告書RowChanging(Me, New Q_配偶者特別控除申告書RowChangeEvent(CType(e.Row,Q_配偶者特別控除申告書Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent Q_配偶者特別控除申告書RowDeleted(Me, New Q_配偶者特別控除申告書RowChangeEvent(CType(e.Row,Q_配偶者特別控除申告書Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent Q_配偶者特別控除申告書RowDeleting(Me, New Q_配偶者特別控除申告書RowChangeEvent(CType(e.Row,Q_配偶者特別控除申告書Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveQ_配偶者特別控除申告書Row(ByVal row As Q_配偶者特別控除申告書Row)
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
            attribute2.FixedValue = "Q_配偶者特別控除申告書DataTable"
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
    Partial Public Class Q_保険料控除申告書DataTable
        Inherits Global.System.Data.TypedTableBase(Of Q_保険料控除申告書Row)
        
        Private column氏名 As Global.System.Data.DataColumn
        
        Private columnWoID As Global.System.Data.DataColumn
        
        Private columnイ As Global.System.Data.DataColumn
        
        Private columnロ As Global.System.Data.DataColumn
        
        Private columnハ As Global.System.Data.DataColumn
        
        Private columnニ As Global.System.Data.DataColumn
        
        Private columnホ As Global.System.Data.DataColumn
        
        Private columnヘ As Global.System.Data.DataColumn
        
        Private columnト As Global.System.Data.DataColumn
        
        Private columnチ As Global.System.Data.DataColumn
        
        Private column生保控除額 As Global.System.Data.DataColumn
        
        Private columnA As Global.System.Data.DataColumn
        
        Private columnB As Global.System.Data.DataColumn
        
        Private columnC As Global.System.Data.DataColumn
        
        Private columnD As Global.System.Data.DataColumn
        
        Private columnE As Global.System.Data.DataColumn
        
        Private column損保控除額 As Global.System.Data.DataColumn
        
        Private column社会保険料控除 As Global.System.Data.DataColumn
        
        Private column中小企業事業団の共済契約 As Global.System.Data.DataColumn
        
        Private column個人年金加入者掛金 As Global.System.Data.DataColumn
        
        Private column心身障害者扶養共済制度に基づく契約 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Q_保険料控除申告書"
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
        
    End Class
    
End Class
